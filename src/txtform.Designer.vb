<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class txtform
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(txtform))
        Me.wj = New System.Windows.Forms.RichTextBox()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.FontDialog1 = New System.Windows.Forms.FontDialog()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.文件ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.新增风格ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.TrackBar1 = New System.Windows.Forms.TrackBar()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.sid = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.sname = New System.Windows.Forms.TextBox()
        Me.sfontcolor = New System.Windows.Forms.TextBox()
        Me.sfontsize = New System.Windows.Forms.ComboBox()
        Me.sbgcolor = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.moren = New System.Windows.Forms.RadioButton()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.stylelist = New System.Windows.Forms.ListBox()
        Me.ReadstyleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReadstyleBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label7 = New System.Windows.Forms.Label()
        Me.selectstyle = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Button4 = New System.Windows.Forms.Button()
        Me.IecloneDataSetBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.IecloneDataSet = New Brineria.iecloneDataSet()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.ReadstyleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReadstyleBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IecloneDataSetBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IecloneDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'wj
        '
        Me.wj.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.wj.BackColor = System.Drawing.Color.LightGreen
        Me.wj.EnableAutoDragDrop = True
        Me.wj.Font = New System.Drawing.Font("楷体_GB2312", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.wj.Location = New System.Drawing.Point(0, 48)
        Me.wj.Name = "wj"
        Me.wj.Size = New System.Drawing.Size(852, 371)
        Me.wj.TabIndex = 0
        Me.wj.Text = "欢迎使用txt阅读器，请打开您需要浏览的txt"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "文本文件(txt)|*.txt|日志文件(log)|*.log|配置文件(ini)|*.ini"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.文件ToolStripMenuItem, Me.新增风格ToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(852, 24)
        Me.MenuStrip1.TabIndex = 4
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        '文件ToolStripMenuItem
        '
        Me.文件ToolStripMenuItem.Name = "文件ToolStripMenuItem"
        Me.文件ToolStripMenuItem.Size = New System.Drawing.Size(83, 20)
        Me.文件ToolStripMenuItem.Text = "打开TXT文件"
        '
        '新增风格ToolStripMenuItem
        '
        Me.新增风格ToolStripMenuItem.Name = "新增风格ToolStripMenuItem"
        Me.新增风格ToolStripMenuItem.Size = New System.Drawing.Size(65, 20)
        Me.新增风格ToolStripMenuItem.Text = "风格管理"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(294, 6)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox1.TabIndex = 5
        Me.CheckBox1.Text = "自动滚动"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'TrackBar1
        '
        Me.TrackBar1.Location = New System.Drawing.Point(458, 0)
        Me.TrackBar1.Minimum = 1
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.Size = New System.Drawing.Size(104, 42)
        Me.TrackBar1.TabIndex = 6
        Me.TrackBar1.Value = 3
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Button5)
        Me.Panel1.Controls.Add(Me.sid)
        Me.Panel1.Controls.Add(Me.Button3)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.sname)
        Me.Panel1.Controls.Add(Me.sfontcolor)
        Me.Panel1.Controls.Add(Me.sfontsize)
        Me.Panel1.Controls.Add(Me.sbgcolor)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.moren)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.stylelist)
        Me.Panel1.Location = New System.Drawing.Point(0, 27)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(366, 268)
        Me.Panel1.TabIndex = 7
        Me.Panel1.Visible = False
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(265, 184)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(60, 24)
        Me.Button5.TabIndex = 16
        Me.Button5.Text = "删除"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'sid
        '
        Me.sid.AutoSize = True
        Me.sid.Location = New System.Drawing.Point(228, 4)
        Me.sid.Name = "sid"
        Me.sid.Size = New System.Drawing.Size(0, 12)
        Me.sid.TabIndex = 15
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(167, 236)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(114, 23)
        Me.Button3.TabIndex = 14
        Me.Button3.Text = "关闭风格设置"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Enabled = False
        Me.Button2.Location = New System.Drawing.Point(199, 184)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(60, 24)
        Me.Button2.TabIndex = 13
        Me.Button2.Text = "修改"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'sname
        '
        Me.sname.Location = New System.Drawing.Point(182, 121)
        Me.sname.Name = "sname"
        Me.sname.Size = New System.Drawing.Size(155, 21)
        Me.sname.TabIndex = 12
        '
        'sfontcolor
        '
        Me.sfontcolor.Location = New System.Drawing.Point(182, 90)
        Me.sfontcolor.Name = "sfontcolor"
        Me.sfontcolor.Size = New System.Drawing.Size(155, 21)
        Me.sfontcolor.TabIndex = 11
        '
        'sfontsize
        '
        Me.sfontsize.FormattingEnabled = True
        Me.sfontsize.Items.AddRange(New Object() {"8", "9", "10", "11", "12", "14", "16", "18", "20"})
        Me.sfontsize.Location = New System.Drawing.Point(182, 64)
        Me.sfontsize.Name = "sfontsize"
        Me.sfontsize.Size = New System.Drawing.Size(121, 20)
        Me.sfontsize.TabIndex = 10
        '
        'sbgcolor
        '
        Me.sbgcolor.Location = New System.Drawing.Point(182, 32)
        Me.sbgcolor.Name = "sbgcolor"
        Me.sbgcolor.Size = New System.Drawing.Size(155, 21)
        Me.sbgcolor.TabIndex = 9
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(133, 184)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(60, 23)
        Me.Button1.TabIndex = 8
        Me.Button1.Text = "增加"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(129, 154)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(59, 12)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "设为默认:"
        '
        'moren
        '
        Me.moren.AutoSize = True
        Me.moren.Location = New System.Drawing.Point(194, 152)
        Me.moren.Name = "moren"
        Me.moren.Size = New System.Drawing.Size(14, 13)
        Me.moren.TabIndex = 6
        Me.moren.TabStop = True
        Me.moren.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(129, 6)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(83, 12)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "新建阅读风格:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(129, 93)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(47, 12)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "字体色:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(129, 124)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(47, 12)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "风格名:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(129, 67)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(47, 12)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "字大小:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(129, 35)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(47, 12)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "背景色:"
        '
        'stylelist
        '
        Me.stylelist.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ReadstyleBindingSource, "title", True))
        Me.stylelist.FormattingEnabled = True
        Me.stylelist.ItemHeight = 12
        Me.stylelist.Items.AddRange(New Object() {"heihei", "heihei"})
        Me.stylelist.Location = New System.Drawing.Point(3, 3)
        Me.stylelist.Name = "stylelist"
        Me.stylelist.Size = New System.Drawing.Size(120, 256)
        Me.stylelist.TabIndex = 0
        '
        'ReadstyleBindingSource
        '
        Me.ReadstyleBindingSource.DataSource = Me.IecloneDataSetBindingSource
        Me.ReadstyleBindingSource.DataMember = "readstyle"
        '
        'ReadstyleBindingSource1
        '
        Me.ReadstyleBindingSource1.DataMember = "readstyle"
        Me.ReadstyleBindingSource1.DataSource = Me.IecloneDataSetBindingSource
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.ForeColor = System.Drawing.Color.DarkRed
        Me.Label7.Location = New System.Drawing.Point(155, 4)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(53, 12)
        Me.Label7.TabIndex = 9
        Me.Label7.Text = "风格选择"
        '
        'selectstyle
        '
        Me.selectstyle.FormattingEnabled = True
        Me.selectstyle.Location = New System.Drawing.Point(215, 1)
        Me.selectstyle.Name = "selectstyle"
        Me.selectstyle.Size = New System.Drawing.Size(66, 20)
        Me.selectstyle.TabIndex = 10
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(376, 7)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(53, 12)
        Me.Label8.TabIndex = 11
        Me.Label8.Text = "滚动速度"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(435, 8)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(17, 12)
        Me.Label9.TabIndex = 12
        Me.Label9.Text = "快"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(563, 8)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(17, 12)
        Me.Label10.TabIndex = 13
        Me.Label10.Text = "慢"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(635, -3)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 23)
        Me.Button4.TabIndex = 14
        Me.Button4.Text = "保存书签"
        Me.Button4.UseVisualStyleBackColor = True
        Me.Button4.Visible = False
        '
        'IecloneDataSetBindingSource
        '
        Me.IecloneDataSetBindingSource.DataSource = Me.IecloneDataSet
        Me.IecloneDataSetBindingSource.Position = 0
        '
        'IecloneDataSet
        '
        Me.IecloneDataSet.DataSetName = "iecloneDataSet"
        Me.IecloneDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'txtform
        '
        Me.AllowDrop = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(852, 422)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.selectstyle)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.TrackBar1)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.wj)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "txtform"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "TXT阅读器"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.ReadstyleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReadstyleBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IecloneDataSetBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IecloneDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents wj As System.Windows.Forms.RichTextBox
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents FontDialog1 As System.Windows.Forms.FontDialog
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents 文件ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents TrackBar1 As System.Windows.Forms.TrackBar
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents stylelist As System.Windows.Forms.ListBox
    Friend WithEvents IecloneDataSetBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents IecloneDataSet As iecloneDataSet
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ReadstyleBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents moren As System.Windows.Forms.RadioButton
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents sbgcolor As System.Windows.Forms.TextBox
    Friend WithEvents sfontsize As System.Windows.Forms.ComboBox
    Friend WithEvents sname As System.Windows.Forms.TextBox
    Friend WithEvents sfontcolor As System.Windows.Forms.TextBox
    Friend WithEvents ReadstyleBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents 新增风格ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents sid As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents selectstyle As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button

End Class
