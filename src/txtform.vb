' Loads a plain text file into the rich text box wj for reading and lets the user restyle it, with
' named style presets kept in the readstyle table, reached through OleDb and
' AppManager.ConnString. On load, showstylelist fills the two style lists from the table, and
' getfirststyle then applies a default style, or the newest row when no style is flagged as
' default. Picking a title in selectstyle applies it through changestyle. Picking one in stylelist
' loads its fields into the editor panel, where Button1 inserts a row, Button2 updates it and
' Button5 deletes it, and each then refreshes the lists. Colours are stored as ARGB integers
' written as text, and Timer1 scrolls wj one line per tick for hands-free reading.
Imports System.Data.OleDb
Public Class txtform

    '设置字体
    Private Sub 设置字体ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        '弹出对话框对象
        FontDialog1.ShowDialog()
        wj.Font = FontDialog1.Font
    End Sub

    '设置颜色
    Private Sub 蓝色ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        wj.BackColor = Color.LightSkyBlue
    End Sub
    Private Sub 橙色ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        wj.BackColor = Color.Moccasin
    End Sub
    Private Sub 默认字体ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' This is the same font family that changestyle, getfirststyle and the size list use, so
        ' only the size differs between styles.
        wj.Font = New System.Drawing.Font("楷体_GB2312", 18)

    End Sub
    Private Sub 自定义ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        '弹出对话框对象
        ColorDialog1.ShowDialog()
        wj.BackColor = ColorDialog1.Color
    End Sub
    Private Sub 字体颜色ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ColorDialog1.ShowDialog()
        wj.ForeColor = ColorDialog1.Color
    End Sub

    '设置主题
    Private Sub 天蓝ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Each theme sets both colours together, while the single-colour items above leave the
        ' other colour as it was.
        wj.ForeColor = Color.Black
        wj.BackColor = Color.LightSkyBlue
    End Sub
    Private Sub 秋色ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        wj.ForeColor = Color.Black
        wj.BackColor = Color.Moccasin
    End Sub
    Private Sub 黑客帝国ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        wj.BackColor = Color.Black
        wj.ForeColor = Color.Chartreuse
    End Sub
    Private Sub 计算机ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        wj.BackColor = Color.Blue
        wj.ForeColor = Color.White
    End Sub
    Private Sub 白纸黑字ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        wj.BackColor = Color.White
        wj.ForeColor = Color.Black
    End Sub

    '打开文件
    Private Sub 文件ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 文件ToolStripMenuItem.Click
        ' Any exception, such as LoadFile getting an empty FileName after the dialog is cancelled,
        ' is swallowed, and the current text and title stay as they were.
        Try
            OpenFileDialog1.ShowDialog()
            Dim s As String
            s = OpenFileDialog1.FileName
            wj.LoadFile(s, RichTextBoxStreamType.PlainText)
            ' Only the file name is shown, so C:\books\a.txt becomes a.txt. A later changestyle
            ' call replaces this title with the style name.
            Me.Text = System.IO.Path.GetFileName(s)
        Catch ex As Exception

        End Try
    End Sub
    Private Sub wj_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkClickedEventArgs) Handles wj.LinkClicked
        ' Process.Start hands the link text to the shell, which opens it with its registered
        ' handler.
        System.Diagnostics.Process.Start(e.LinkText)
    End Sub
    Private Sub txtform_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The order matters: getfirststyle selects a title in selectstyle, and that only matches
        ' once showstylelist has filled the list.
        showstylelist()
        getfirststyle()
    End Sub


    Private Sub sbgcolor_clicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles sbgcolor.MouseClick
        ColorDialog1.ShowDialog()
        ' The colour is kept as its ARGB integer in text form, so Color.White becomes "-1".
        ' changestyle and getfirststyle turn this back into a colour with Color.FromArgb.
        sbgcolor.Text = ColorDialog1.Color.ToArgb().ToString
        wj.BackColor = ColorDialog1.Color
    End Sub

    Private Sub sfontcolor_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles sfontcolor.MouseClick
        ColorDialog1.ShowDialog()
        sfontcolor.Text = ColorDialog1.Color.ToArgb().ToString
        wj.ForeColor = ColorDialog1.Color
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The checks run in this order and stop at the first empty field, so the user sees one
        ' message at a time.
        If sbgcolor.Text = "" Then
            MsgBox("请选择背景色")
            Exit Sub
        End If
        If sfontsize.Text = "" Then
            MsgBox("请选择字体大小")
            Exit Sub
        End If
        If sfontcolor.Text = "" Then
            MsgBox("请选择字体颜色")
            Exit Sub
        End If
        If sname.Text = "" Then
            MsgBox("请输入风格名")
            Exit Sub
        End If
        Dim DEFAULT_style As Boolean
        If (moren.Checked) Then
            DEFAULT_style = True
        Else
            DEFAULT_style = False
        End If
        Dim sql As String

        ' OleDb uses positional ? markers, so the name given to AddWithValue is ignored and only
        ' the order in which values are added counts.
        sql = "select id from readstyle where title=?"
        Dim conn As OleDbConnection = New OleDbConnection(AppManager.ConnString)
        Dim command As OleDbCommand
        command = New OleDbCommand(sql, conn)
        command.Parameters.AddWithValue("?", sname.Text)
        conn.Open()

        Dim scount As Integer

        ' ExecuteScalar returns the id of the first matching row, or Nothing when the title is
        ' unused. Nothing converts to 0, so scount <= 0 means the title is free.
        scount = command.ExecuteScalar()
        If scount <= 0 Then

            Dim command_d As OleDbCommand
            If DEFAULT_style Then
                ' Clearing every default flag before the insert leaves the new row as the only one
                ' marked default.
                command_d = New OleDbCommand("update readstyle set [default]=False", conn)
                command_d.ExecuteNonQuery()
                command_d.Dispose()
                command_d = Nothing

            End If


            ' Values bind in the order they are added. The [font] column therefore receives the
            ' font colour text, which changestyle reads back as ForeColor.
            sql = "insert into readstyle (title,[color],[size],[font],[default]) values (?,?,?,?,?)"
            Dim comm As OleDbCommand = New OleDbCommand(sql, conn)
            comm.Parameters.AddWithValue("?", sname.Text)
            comm.Parameters.AddWithValue("?", sbgcolor.Text)
            comm.Parameters.AddWithValue("?", sfontsize.Text)
            comm.Parameters.AddWithValue("?", sfontcolor.Text)
            comm.Parameters.AddWithValue("?", DEFAULT_style)
            comm.ExecuteNonQuery()
            comm.Dispose()
            comm = Nothing
        Else
            MsgBox("风格已经存在")
        End If

        command.Dispose()
        conn.Dispose()
        conn.Close()
        conn = Nothing
        command = Nothing
        ' The list is refreshed so that a newly inserted title shows up in both lists.
        showstylelist()

    End Sub

    Private Sub 新增风格ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 新增风格ToolStripMenuItem.Click
        Panel1.Visible = True
        showstylelist()
        ' Selecting index 0 applies the first listed style through changestyle. With no style in
        ' the list there is none to apply, and the panel opens to add the first one.
        If selectstyle.Items.Count > 0 Then selectstyle.SelectedIndex = 0
        Button2.Enabled = False
        Button2.Visible = False
        Button5.Visible = False
        Button5.Enabled = False
        Button1.Enabled = True
        Button1.Visible = True
        sbgcolor.Text = ""
        sfontcolor.Text = ""
        sname.Text = ""
        moren.Checked = False
        '新建风格管理界面，分为两部分第一部分显示已有的风格，第二部分自定义新增风格的参数。
    End Sub
    ''' <summary>
    ''' Rebuilds stylelist and selectstyle from the table. Any error is shown in frmError, and the
    ''' lists stay empty after being cleared.
    ''' </summary>
    Private Sub showstylelist()
        Dim conn As OleDbConnection = New OleDbConnection(AppManager.ConnString)
        Dim sqlstr As String
        sqlstr = "select * from readstyle order by default desc"
        Dim adp As OleDbDataAdapter
        adp = New OleDbDataAdapter(sqlstr, conn)
        Dim t As New DataTable
        Try
            adp.Fill(t)
            ' Clearing the lists resets their selection to -1, which raises their
            ' SelectedIndexChanged handlers. Those handlers return early for a negative index.
            stylelist.Items.Clear()
            selectstyle.Items.Clear()
            For Each row As DataRow In t.Rows
                stylelist.Items.Add(row.Item("title"))
                selectstyle.Items.Add(row.Item("title"))

            Next
            adp.Dispose()
            conn.Dispose()
        Catch ex As Exception
            Dim f As New frmError
            f.err = ex
            f.ShowDialog()
        End Try
    End Sub

    Private Sub stylelist_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles stylelist.SelectedIndexChanged
        ' showstylelist clears the list, which can raise this with nothing selected.
        If stylelist.SelectedIndex < 0 Then Exit Sub
        ' Selecting an existing style switches the panel into edit mode. Update (Button2) and
        ' delete (Button5) are shown, and insert (Button1) is hidden.
        Button1.Enabled = False
        Button1.Visible = False
        Button2.Visible = True
        Button2.Enabled = True
        Button5.Enabled = True
        Button5.Visible = True
        Dim conn As OleDbConnection = New OleDbConnection(AppManager.ConnString)
        Dim sqlstr As String
        sqlstr = "select top 1 * from readstyle where title=?"

        Try
            Dim adp As OleDbDataAdapter
            adp = New OleDbDataAdapter(sqlstr, conn)
            adp.SelectCommand.Parameters.AddWithValue("?", CStr(stylelist.SelectedItem))
            Dim t As New DataTable
            adp.Fill(t)
            ' The stored colour texts are copied back into the fields unchanged, so saving again
            ' with Button2 writes the same ARGB values.
            sbgcolor.Text = t.Rows(0).Item("color")
            sfontcolor.Text = t.Rows(0).Item("font")
            sfontsize.Text = t.Rows(0).Item("size")
            sname.Text = t.Rows(0).Item("title")
            ' sid holds the row id that Button2 and Button5 use to target this row. It stays empty
            ' until a style is picked here.
            sid.Text = t.Rows(0).Item("id")
            If t.Rows(0).Item("default") = True Then
                moren.Checked = True
            Else
                moren.Checked = False
            End If

            t.Dispose()

            adp.Dispose()
            conn.Dispose()
            Button2.Enabled = True
        Catch ex As Exception
            Dim f As New frmError
            f.err = ex
            f.ShowDialog()
        End Try

    End Sub
    ''' <summary>
    ''' Looks up a style by title and applies its colours, size and name to wj and the window title.
    ''' If no row matches, Rows(0) throws, and the error is shown in frmError.
    ''' </summary>
    Private Sub changestyle(ByVal title As String)
        Dim conn As OleDbConnection = New OleDbConnection(AppManager.ConnString)
        Dim sqlstr As String
        sqlstr = "select top 1 * from readstyle where title=?"

        Try
            Dim adp As OleDbDataAdapter
            adp = New OleDbDataAdapter(sqlstr, conn)
            adp.SelectCommand.Parameters.AddWithValue("?", title)
            Dim t As New DataTable
            adp.Fill(t)
            ' The stored text is converted to an Integer for FromArgb, so "-16777216" gives opaque
            ' black.
            wj.BackColor = Color.FromArgb(t.Rows(0).Item("color"))
            wj.Font = New System.Drawing.Font("楷体_GB2312", t.Rows(0).Item("size"))
            wj.ForeColor = Color.FromArgb(t.Rows(0).Item("font"))
            Me.Text = "TXT阅读器-当前风格:" & t.Rows(0).Item("title")
            t.Dispose()
            adp.Dispose()
            conn.Dispose()

        Catch ex As Exception
            Dim f As New frmError
            f.err = ex
            f.ShowDialog()
        End Try

    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Panel1.Visible = False
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If sbgcolor.Text = "" Then
            MsgBox("请选择背景色")
            Exit Sub
        End If
        If sfontsize.Text = "" Then
            MsgBox("请选择字体大小")
            Exit Sub
        End If
        If sfontcolor.Text = "" Then
            MsgBox("请选择字体颜色")
            Exit Sub
        End If
        If sname.Text = "" Then
            MsgBox("请输入风格名")
            Exit Sub
        End If
        If sid.Text = "" Then
            MsgBox("参数错误")
            Exit Sub
        End If
        Dim DEFAULT_style As Boolean
        If (moren.Checked) Then
            DEFAULT_style = True
        Else
            DEFAULT_style = False
        End If
        Dim sql As String

        ' CInt is applied to sid before the query is built, so a non-numeric sid throws before any
        ' database call is made.
        sql = "select id from readstyle where id=" & CInt(sid.Text)
        Dim conn As OleDbConnection = New OleDbConnection(AppManager.ConnString)
        Dim command As OleDbCommand
        command = New OleDbCommand(sql, conn)
        conn.Open()

        Dim scount As Integer

        scount = command.ExecuteScalar()
        ' The scalar returns the id only if the row still exists. Nothing converts to 0, which
        ' sends the code to the error message.
        If scount > 0 Then

            Dim command_d As OleDbCommand
            If DEFAULT_style Then
                command_d = New OleDbCommand("update readstyle set [default]=False", conn)
                command_d.ExecuteNonQuery()
                command_d.Dispose()
                command_d = Nothing

            End If


            ' Parameters bind in the same order as the insert in Button1, with the id appended to
            ' the WHERE clause.
            sql = "update readstyle set title=?,[color]=?,[size]=?,[font]=?,[default]=? where id=" & CInt(sid.Text)
            Dim comm As OleDbCommand = New OleDbCommand(sql, conn)
            comm.Parameters.AddWithValue("?", sname.Text)
            comm.Parameters.AddWithValue("?", sbgcolor.Text)
            comm.Parameters.AddWithValue("?", sfontsize.Text)
            comm.Parameters.AddWithValue("?", sfontcolor.Text)
            comm.Parameters.AddWithValue("?", DEFAULT_style)
            comm.ExecuteNonQuery()
            comm.Dispose()
            comm = Nothing
        Else
            MsgBox("出现错误")
        End If

        command.Dispose()
        conn.Dispose()
        conn.Close()
        conn = Nothing
        command = Nothing
        showstylelist()
    End Sub

    Private Sub sfontsize_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sfontsize.SelectedIndexChanged
        ' Changing the size previews it on wj straight away, so "14" gives a 14-point font. The
        ' size is stored only when Button1 or Button2 saves sfontsize.Text.
        wj.Font = New System.Drawing.Font("楷体_GB2312", CInt(sfontsize.SelectedItem))
    End Sub

    Private Sub selectstyle_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles selectstyle.SelectedIndexChanged
        ' Clearing the list in showstylelist raises this handler with index -1. The guard stops
        ' changestyle from running with no title.
        If selectstyle.SelectedIndex >= 0 Then changestyle(selectstyle.SelectedItem)
    End Sub

    ''' <summary>
    ''' Chooses the starting style: the default row with the highest id, or else the row with the
    ''' highest id overall, or nothing when the table is empty.
    ''' </summary>
    Private Sub getfirststyle()
        Dim sql As String
        Dim have As Boolean
        Dim firstquery As String
        sql = "select id from readstyle where default=true"
        Dim conn As OleDbConnection = New OleDbConnection(AppManager.ConnString)
        Dim command As OleDbCommand
        command = New OleDbCommand(sql, conn)
        have = True
        firstquery = ""
        conn.Open()
        Dim scount As Integer
        ' An empty result gives Nothing, which converts to 0 and sends the code to the fallback
        ' query.
        scount = command.ExecuteScalar()
        If scount > 0 Then
            have = True
            ' If several rows are flagged as default, ordering by id descending makes the newest
            ' of them win.
            firstquery = "select top 1 * from readstyle where default=true order by id desc"
        Else
            have = False
        End If
        If Not have Then
            command.Dispose()
            command = New OleDbCommand("select count(*) from readstyle", conn)
            ' The count is converted with CInt before it is tested, so an empty table gives 0 and
            ' firstquery stays empty.
            scount = CInt(command.ExecuteScalar())
            If scount > 0 Then
                firstquery = "select top 1 * from readstyle order by id desc"
            End If
        End If

        ' An empty firstquery means the table has no rows, and the reader keeps its designer look.
        If firstquery <> "" Then
            command.Dispose()

            Dim adp As OleDbDataAdapter
            adp = New OleDbDataAdapter(firstquery, conn)
            Dim t As New DataTable
            adp.Fill(t)
            If t.Rows.Count > 0 Then
                wj.BackColor = Color.FromArgb(t.Rows(0).Item("color"))
                wj.ForeColor = Color.FromArgb(t.Rows(0).Item("font"))
                wj.Font = New System.Drawing.Font("楷体_GB2312", t.Rows(0).Item("size"))
                Me.Text = "TXT阅读器-当前风格:" & t.Rows(0).Item("title")
                ' Setting SelectedItem raises selectstyle_SelectedIndexChanged, which runs
                ' changestyle again for the same title. The title matches an item only because
                ' showstylelist has already filled the list.
                selectstyle.SelectedItem = t.Rows(0).Item("title")
            End If
            t.Dispose()
            adp.Dispose()
            adp = Nothing
        End If


        conn.Dispose()
        conn.Close()
        conn = Nothing
        command = Nothing
    End Sub

    '滑动条控制滚动速度
    Private Sub TrackBar1_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar1.Scroll

        If Me.CheckBox1.Checked Then
            ' The slider value is in seconds per line, so a value of 3 gives a 3000 ms interval.
            ' The checkbox handler below uses the same rule, so a slider change takes effect at
            ' once while auto-scroll is on.
            Timer1.Interval = Me.TrackBar1.Value * 1000
            Timer1.Enabled = True
        Else
            Timer1.Enabled = False
        End If
    End Sub
    ' 控制是否自动滚动
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If Me.CheckBox1.Checked Then
            Timer1.Interval = Me.TrackBar1.Value * 1000
            Timer1.Enabled = True
        Else
            Timer1.Enabled = False
        End If
        ' The line counter restarts each time auto-scroll is turned on or off.
        readline = 1
    End Sub
    ''' <summary>
    ''' Counts the lines scrolled by Timer1 since the checkbox last changed.
    ''' </summary>
    Private readline As Integer
    ''' <summary>
    ''' EM_LINESCROLL is the Win32 edit-control message that scrolls the text by a given number of
    ''' columns and lines.
    ''' </summary>
    Public Const EM_LINESCROLL As Long = &HB6
    Public Declare Function SendMessage Lib "user32" Alias "SendMessageA" (ByVal hwnd As IntPtr, _
       ByVal wMsg As Integer, ByVal wParam As Integer, _
       ByVal lParam As Integer) As Integer

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' wParam 0 means no horizontal scroll, and lParam 1 scrolls the view down by one line each
        ' tick.
        Call SendMessage(wj.Handle, EM_LINESCROLL, 0, 1)
        readline = readline + 1
    End Sub

    Private Sub txtform_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click

        ' sid is filled only by selecting a style in stylelist, so a delete needs a selection
        ' first.
        If sid.Text = "" Then
            MsgBox("请先在右侧选择风格后再进行删除操作　")
            Exit Sub
        End If

        Dim conn As OleDbConnection = New OleDbConnection(AppManager.ConnString)
        Dim sql As String
        Dim count As Integer
        Dim comm As OleDbCommand
        sql = "select count(*) from readstyle"
        comm = New OleDbCommand(sql, conn)
        conn.Open()

        count = comm.ExecuteScalar()
        ' A style is only deleted if more than one row exists, so the table always keeps at least
        ' one style.
        If count > 1 Then
            Dim command As OleDbCommand


            ' The row is deleted by the id loaded from the selection, and CInt throws on a
            ' non-numeric sid before the query runs.
            command = New OleDbCommand("delete from readstyle where id=" & CInt(sid.Text), conn)
            command.ExecuteNonQuery()
            ' The lists are refreshed at once so the deleted title disappears from both of them.
            showstylelist()
            command.Dispose()
            MsgBox("删除成功")
        Else
            MsgBox("少于１个风格，删除失败")
        End If
        comm.Dispose()
        conn.Dispose()

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click

    End Sub


End Class
