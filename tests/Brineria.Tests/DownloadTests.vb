Imports Brineria

''' <summary>
''' The download dialog as the start opens it, for a url on a server of the test's own; files land
''' on the Desktop of the user running the tests, under names of this test's own.
''' </summary>
Public Class DownloadTests
    Implements IDisposable

    Private ReadOnly server As New Server
    Private ReadOnly desktop As String = Environment.GetFolderPath(Environment.SpecialFolder.Desktop)
    Private ReadOnly name As String = Path.GetRandomFileName().Replace(".", "")

    Public Sub New()
        Directory.CreateDirectory(desktop)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        server.Dispose()
        For Each saved As String In Directory.GetFiles(desktop, name & "*")
            File.Delete(saved)
        Next
    End Sub

    Private Function Serve(ByVal file As String, ByVal size As Integer) As String
        Dim body(size - 1) As Byte
        Call New Random(size).NextBytes(body)
        server.Files(file) = body
        Return server.Address & file
    End Function

    ''' <summary>Opens the dialog for url, runs test on it, and closes it if test did not.</summary>
    Private Shared Sub WithDialog(ByVal url As String, ByVal test As Action(Of frmDownload))
        UI.Run(Sub()
                   Dim f As New frmDownload
                   f.DLURL = url
                   f.Show()
                   UI.Pump(100)
                   Try
                       test(f)
                   Finally
                       If Not f.IsDisposed Then f.Close()
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub OpeningShowsTheAddressAndSizeAndCloseCloses()
        Dim small As String = Serve(name & ".txt", 3000)
        WithDialog(small, Sub(f)
                              Assert.Equal("下载地址: " & small, f.lblInfo.Text)
                              Assert.Equal("文件大小:2K/2K", f.Label3.Text)
                              f.btnCancel.PerformClick()
                              Assert.True(f.IsDisposed)
                          End Sub)
        WithDialog(Serve(name & ".zip", 1572864), Sub(f) Assert.Equal("文件大小:1.5M/1.5M", f.Label3.Text))
    End Sub

    <Fact>
    Public Sub DownloadIsSavedOnTheDesktopAndARepeatGetsANumber()
        ' A url that ends in "/" is named by its last part; the repeat asks with a query, which is
        ' no part of the name.
        For Each served As String In {name & ".zip", name & "/"}
            Dim url As String = Serve(served, 3145728)
            Dim saved As String = served.TrimEnd("/"c)
            For Each query As String In {"", "?v=2"}
                WithDialog(url & query, Sub(f)
                                            f.btnOK.PerformClick()
                                            Assert.Equal("下载完成，文件已经保存到桌面,文件名" & saved, f.Label2.Text)
                                            Assert.Equal(server.Files(served), File.ReadAllBytes(Path.Combine(desktop, saved)))
                                            UI.Pump(3500)
                                            Assert.True(f.IsDisposed, "the dialog did not close itself")
                                        End Sub)
                saved = name & "(1)" & Path.GetExtension(served)
            Next
        Next
    End Sub

    <Fact>
    Public Sub MissingFileOrServerGoesToTheErrorDialog()
        Dim url As String = Serve(name & ".txt", 100)
        WithDialog(url, Sub(f)
                            server.Files.Clear()
                            Assert.Matches("^frmError: .*404", UI.Dialogs(AddressOf f.btnOK.PerformClick).Single())
                            server.Dispose()
                            Assert.StartsWith("frmError: ", UI.Dialogs(AddressOf f.btnOK.PerformClick).Single())
                        End Sub)
        UI.Run(Sub()
                   Dim f As New frmDownload With {.DLURL = url}
                   Assert.StartsWith("frmError: ", UI.Dialogs(AddressOf f.Show).Single())
                   Assert.Equal("下载地址: " & url, f.lblInfo.Text)
                   f.Close()
               End Sub)
        Assert.Empty(Directory.GetFiles(desktop, name & "*"))
    End Sub

End Class
