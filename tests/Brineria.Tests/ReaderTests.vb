Imports Brineria

''' <summary>
''' The reader window on a database of its own: each test points AppManager.ConnString at a new
''' folder, where the stand-in creates ieclone.mdb from the shipped ieclone.sql.
''' </summary>
Public Class ReaderTests
    Implements IDisposable

    ''' <summary>
    ''' These are ARGB integers as Color.ToArgb gives them; LightGreen equals the color string of
    ''' the one style row the shipped script creates.
    ''' </summary>
    Private Const LightGreen As Integer = -7278960
    Private Const Black As Integer = -16777216
    ''' <summary>
    ''' xUnit makes a new instance for each test, so each test gets a fresh random folder and so a
    ''' fresh database.
    ''' </summary>
    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())

    Public Sub New()
        Directory.CreateDirectory(folder)
        ' The script goes next to the database path because OleDbConnection builds a missing
        ' database file from the .sql file of the same name.
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "ieclone.sql"), Path.Combine(folder, "ieclone.sql"))
        ' ConnString is shared, so this points every connection the reader opens at this folder;
        ' tests run one at a time (see the assembly attribute in SharedTests), so no other test
        ' changes it meanwhile.
        AppManager.ConnString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & folder & "\ieclone.mdb"
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Directory.Delete(folder, True)
    End Sub

    ''' <summary>
    ''' Each statement opens its own connection, and the first connection in a new folder creates
    ''' the database.
    ''' </summary>
    Private Shared Sub Sql(ByVal text As String)
        Using conn As New OleDbConnection(AppManager.ConnString)
            conn.Open()
            Using command As New OleDbCommand(text, conn)
                command.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' Rows are ordered by id, so index 0 is the shipped style and later indexes follow insertion
    ''' order.
    ''' </summary>
    Private Shared Function Styles() As DataRow()
        Dim t As New DataTable
        Using adapter As New OleDbDataAdapter("select * from readstyle order by id", New OleDbConnection(AppManager.ConnString))
            adapter.Fill(t)
        End Using
        Return t.Rows.Cast(Of DataRow)().ToArray()
    End Function

    Private Shared Sub AddNight()
        ' The values follow the column list, so the night style has colour "-16777216", size "12"
        ' and font colour "-1" and is not the default.
        Sql("insert into readstyle (title,[color],[size],[font],[default]) values ('夜间','-16777216','12','-1',false)")
    End Sub

    ''' <summary>Shows the reader, runs test on it and closes it.</summary>
    Private Shared Sub WithReader(ByVal test As Action(Of txtform))
        ' UI.Run uses an STA thread, and Pump(100) lets Load and the first messages run before the
        ' test body starts.
        UI.Run(Sub()
                   Dim f As New txtform
                   f.Show()
                   UI.Pump(100)
                   Try
                       test(f)
                   Finally
                       ' Close sits in Finally, so a failed assertion still closes the window
                       ' before the thread ends.
                       f.Close()
                   End Try
               End Sub)
    End Sub

    ''' <summary>
    ''' The caption is "TXT阅读器-当前风格:" followed by the style title, and colours are compared as ARGB
    ''' integers.
    ''' </summary>
    Private Shared Sub AssertStyle(ByVal f As txtform, ByVal title As String, ByVal back As Integer, ByVal fore As Integer, ByVal size As Single)
        Assert.Equal("TXT阅读器-当前风格:" & title, f.Text)
        Assert.Equal(back, f.wj.BackColor.ToArgb())
        Assert.Equal(fore, f.wj.ForeColor.ToArgb())
        Assert.Equal(size, f.wj.Font.Size)
    End Sub

    <Fact>
    Public Sub StartsInTheDefaultStyle()
        AddNight()
        WithReader(Sub(f)
                       ' The default row is used at start even though the night row was added
                       ' later, and both lists show the styles in id order.
                       AssertStyle(f, "浅绿", LightGreen, Black, 18)
                       Assert.Equal({"浅绿", "夜间"}, f.selectstyle.Items.Cast(Of String)())
                       Assert.Equal({"浅绿", "夜间"}, f.stylelist.Items.Cast(Of String)())
                   End Sub)
    End Sub

    <Fact>
    Public Sub WithNoDefaultTheNewestStyleIsUsed()
        AddNight()
        ' With no row marked default, the reader takes the newest row, night, whose font colour is
        ' -1.
        Sql("update readstyle set [default]=False")
        WithReader(Sub(f) AssertStyle(f, "夜间", Black, -1, 12))
    End Sub

    <Fact>
    Public Sub OpenFileShowsItsTextAndCancelKeepsTextAndTitle()
        Dim book As String = Path.Combine(folder, "book.txt")
        File.WriteAllText(book, "第一章 开始")
        WithReader(Sub(f)
                       Dim before As String = f.wj.Text
                       ' Answer must come before the click: the click opens a modal dialog and
                       ' blocks, and the timer set by Answer presses Cancel on it.
                       UI.Answer("Cancel")
                       f.文件ToolStripMenuItem.PerformClick()
                       Assert.Equal(before, f.wj.Text)
                       Assert.Equal("TXT阅读器-当前风格:浅绿", f.Text)
                       UI.Answer("Open", book)
                       f.文件ToolStripMenuItem.PerformClick()
                       ' TrimEnd allows for trailing line breaks after the file's text.
                       Assert.Equal("第一章 开始", f.wj.Text.TrimEnd())
                       ' After a file opens, the caption becomes the file name instead of the
                       ' style caption.
                       Assert.Equal("book.txt", f.Text)
                   End Sub)
    End Sub

    <Fact>
    Public Sub SwitchingStyleAppliesTheChosenRow()
        AddNight()
        WithReader(Sub(f)
                       ' Setting SelectedItem raises the list's change, which applies the chosen
                       ' row at once.
                       f.selectstyle.SelectedItem = "夜间"
                       AssertStyle(f, "夜间", Black, -1, 12)
                   End Sub)
    End Sub

    <Fact>
    Public Sub StylePanelPreviewsColoursAndSizeAndCloses()
        AddNight()
        WithReader(Sub(f)
                       f.selectstyle.SelectedItem = "夜间"
                       f.新增风格ToolStripMenuItem.PerformClick()
                       Assert.True(f.Panel1.Visible)
                       ' Opening the panel shows the default style again, even though night was
                       ' selected.
                       AssertStyle(f, "浅绿", LightGreen, Black, 18)
                       f.ColorDialog1.Color = Color.Red
                       UI.Answer("OK")
                       ' UI.Click raises the mouse click, whose colour dialog is answered OK and
                       ' returns the colour preset in ColorDialog1.
                       UI.Click(f.sbgcolor)
                       ' The box holds ToArgb in decimal: Color.Red gives -65536.
                       Assert.Equal("-65536", f.sbgcolor.Text)
                       Assert.Equal(Color.Red.ToArgb(), f.wj.BackColor.ToArgb())
                       f.ColorDialog1.Color = Color.Blue
                       UI.Answer("OK")
                       UI.Click(f.sfontcolor)
                       Assert.Equal("-16776961", f.sfontcolor.Text)
                       Assert.Equal(Color.Blue.ToArgb(), f.wj.ForeColor.ToArgb())
                       f.sfontsize.SelectedItem = "9"
                       Assert.Equal(9.0!, f.wj.Font.Size)
                       f.Button3.PerformClick()
                       Assert.False(f.Panel1.Visible)
                   End Sub)
    End Sub

    ''' <summary>
    ''' Puts a valid value into every field of the style form, so a test can blank one and get one
    ''' message.
    ''' </summary>
    Private Shared Sub Fill(ByVal f As txtform, ByVal title As String, ByVal isDefault As Boolean)
        f.sbgcolor.Text = "-1"
        f.sfontsize.Text = "16"
        f.sfontcolor.Text = "-16777216"
        f.sname.Text = title
        f.moren.Checked = isDefault
    End Sub

    <Fact>
    Public Sub AddedDefaultStyleIsTheOnlyDefault()
        WithReader(Sub(f)
                       f.新增风格ToolStripMenuItem.PerformClick()
                       Fill(f, "白纸", True)
                       ' An empty list means no MsgBox opened, so the add went through.
                       Assert.Empty(UI.Dialogs(AddressOf f.Button1.PerformClick))
                       ' The list order here differs from the table's id order checked below.
                       Assert.Equal({"白纸", "浅绿"}, f.stylelist.Items.Cast(Of String)())
                   End Sub)
        Dim rows As DataRow() = Styles()
        Assert.Equal({"浅绿", "白纸"}, rows.Select(Function(r) CStr(r("title"))))
        ' Adding a default style clears the flag on the old default, so exactly one row stays
        ' default.
        Assert.Equal({False, True}, rows.Select(Function(r) CBool(r("default"))))
        Assert.Equal({"-1", "16", "-16777216"}, {rows(1)("color"), rows(1)("size"), rows(1)("font")})
    End Sub

    <Fact>
    Public Sub TheFirstStyleIsAddedToAnEmptyTable()
        ' This removes the shipped row too, so the panel and the add run against an empty table.
        Sql("delete from readstyle")
        WithReader(Sub(f)
                       Assert.Empty(UI.Dialogs(AddressOf f.新增风格ToolStripMenuItem.PerformClick))
                       Fill(f, "白纸", False)
                       Assert.Empty(UI.Dialogs(AddressOf f.Button1.PerformClick))
                       Assert.Equal({"白纸"}, f.stylelist.Items.Cast(Of String)())
                   End Sub)
    End Sub

    <Fact>
    Public Sub AddingNeedsEveryFieldAndANewTitle()
        WithReader(Sub(f)
                       f.新增风格ToolStripMenuItem.PerformClick()
                       Dim messages As New List(Of String)
                       ' Nothing stands for sfontsize, a combo box rather than a TextBoxBase, so
                       ' it is blanked by its own branch.
                       For Each empty As TextBoxBase In {f.sbgcolor, Nothing, f.sfontcolor, f.sname}
                           Fill(f, "白纸", False)
                           If empty Is Nothing Then f.sfontsize.Text = "" Else empty.Text = ""
                           messages.AddRange(UI.Dialogs(AddressOf f.Button1.PerformClick))
                       Next
                       ' Each pass blanks one field and gets one message, in the order background,
                       ' size, font colour, name.
                       Assert.Equal({"请选择背景色", "请选择字体大小", "请选择字体颜色", "请输入风格名"}, messages)
                       Fill(f, "浅绿", True)
                       ' A title that already exists is refused even with every field filled, and
                       ' the table is left with only the shipped row.
                       Assert.Equal({"风格已经存在"}, UI.Dialogs(AddressOf f.Button1.PerformClick))
                   End Sub)
        Dim only As DataRow = Assert.Single(Styles())
        Assert.Equal("-7278960", only("color"))
        Assert.True(CBool(only("default")))
    End Sub

    <Fact>
    Public Sub ModifyingUpdatesThePickedRowById()
        AddNight()
        WithReader(Sub(f)
                       f.新增风格ToolStripMenuItem.PerformClick()
                       f.stylelist.SelectedItem = "夜间"
                       ' Picking night fills the form from its row; its id is 2 because it is the
                       ' second row.
                       Assert.Equal({"2", "-16777216", "12", "-1", "False"}, {f.sid.Text, f.sbgcolor.Text, f.sfontsize.Text, f.sfontcolor.Text, f.moren.Checked.ToString()})
                       ' On Windows, showstylelist's Clear raises the lists' change with nothing selected.
                       Assert.Empty(UI.Dialogs(Sub() f.stylelist.SelectedIndex = -1))
                       Assert.Empty(UI.Dialogs(Sub() f.selectstyle.SelectedIndex = -1))
                       f.sname.Text = "深夜"
                       f.sfontsize.Text = "20"
                       f.moren.Checked = True
                       ' Button2 writes the form to the row with the id in sid, and setting moren
                       ' clears the old default.
                       Assert.Empty(UI.Dialogs(AddressOf f.Button2.PerformClick))
                       Assert.Contains("深夜", f.stylelist.Items.Cast(Of String)())
                   End Sub)
        Dim rows As DataRow() = Styles()
        Assert.Equal({"浅绿", "深夜"}, rows.Select(Function(r) CStr(r("title"))))
        Assert.Equal("20", rows(1)("size"))
        Assert.Equal({False, True}, rows.Select(Function(r) CBool(r("default"))))
    End Sub

    <Fact>
    Public Sub DeletingRemovesThePickedRow()
        AddNight()
        WithReader(Sub(f)
                       f.新增风格ToolStripMenuItem.PerformClick()
                       f.stylelist.SelectedItem = "夜间"
                       ' Button5 deletes the picked row and reports success.
                       Assert.Equal({"删除成功"}, UI.Dialogs(AddressOf f.Button5.PerformClick))
                       Assert.Equal({"浅绿"}, f.stylelist.Items.Cast(Of String)())
                   End Sub)
        Assert.Equal("浅绿", Assert.Single(Styles())("title"))
    End Sub

    <Fact>
    Public Sub DeletingKeepsTheLastStyle()
        WithReader(Sub(f)
                       f.新增风格ToolStripMenuItem.PerformClick()
                       f.stylelist.SelectedItem = "浅绿"
                       ' With only one style left, the delete is refused and the row stays.
                       Assert.Equal({"少于１个风格，删除失败"}, UI.Dialogs(AddressOf f.Button5.PerformClick))
                   End Sub)
        Assert.Single(Styles())
    End Sub

    <Fact>
    Public Sub AutoScrollTicksAtTheChosenSpeed()
        WithReader(Sub(f)
                       f.TrackBar1.Value = 1
                       f.CheckBox1.Checked = True
                       Assert.True(f.Timer1.Enabled)
                       ' TrackBar value 1 gives an interval of 1000 ms.
                       Assert.Equal(1000, f.Timer1.Interval)
                       ' Pumping 2.5 s lets about two ticks run, and none of them may open a
                       ' dialog.
                       Assert.Empty(UI.Dialogs(Sub() UI.Pump(2500)))
                       f.CheckBox1.Checked = False
                       Assert.False(f.Timer1.Enabled)
                   End Sub)
    End Sub

End Class
