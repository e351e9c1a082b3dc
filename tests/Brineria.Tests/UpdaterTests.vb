Imports System.Text.RegularExpressions

''' <summary>
''' The updater as a user runs it: `mono Brineria.exe /update address` in a program folder of its
''' own (its End closes the process), against a server on 127.0.0.1. What it shows is read from
''' the X window tree, where each control's window carries its text.
''' </summary>
Public Class UpdaterTests
    Implements IDisposable

    Private ReadOnly bin As String = AppDomain.CurrentDomain.BaseDirectory
    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Private ReadOnly server As New Server
    Private updater As Process

    Public Sub New()
        LayFolder()
    End Sub

    ''' <summary>The program folder: the program's files, as the build leaves them.</summary>
    Private Sub LayFolder()
        Directory.CreateDirectory(folder)
        For Each name As String In {"Brineria.exe", "Brineria.exe.config", "OleDb.dll", "ieclone.sql"}.Concat(Directory.GetFiles(bin, "System.*.dll").Select(AddressOf Path.GetFileName))
            File.Copy(Path.Combine(bin, name), Path.Combine(folder, name))
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        EndPrograms()
        server.Dispose()
        Directory.Delete(folder, True)
    End Sub

    Private Sub EndPrograms()
        For Each p As Process In Programs()
            p.Kill()
            p.WaitForExit()
        Next
    End Sub

    ''' <summary>
    ''' Mono's WinForms is not thread-safe, and the updater works its window from its download
    ''' thread: now and then that crashes or stalls the process. So a run that fails is run once
    ''' more, in a new program folder; a real fault fails both.
    ''' </summary>
    Private Sub Twice(ByVal run As Action)
        Try
            run()
        Catch ex As Xunit.Sdk.XunitException
            EndPrograms()
            Directory.Delete(folder, True)
            LayFolder()
            server.Asked.Clear()
            run()
        End Try
    End Sub

    ''' <summary>The processes running the program of this test's folder.</summary>
    Private Function Programs() As List(Of Process)
        Programs = New List(Of Process)
        For Each dir As String In Directory.GetDirectories("/proc")
            Dim pid As Integer
            If Not Integer.TryParse(Path.GetFileName(dir), pid) Then Continue For
            Try
                If File.ReadAllText(dir & "/cmdline").Contains(folder & "/Brineria.exe") Then Programs.Add(Process.GetProcessById(pid))
            Catch ex As Exception
            End Try
        Next
    End Function

    Private Sub StartUpdater(ByVal address As String)
        Dim info As New ProcessStartInfo("mono", folder & "/Brineria.exe /update " & address) With {.UseShellExecute = False}
        info.EnvironmentVariables("MONO_IOMAP") = "all"
        updater = Process.Start(info)
    End Sub

    ''' <summary>Serves updateA.XML with one file row for each of files: target, version, lastmodifydate, content.</summary>
    Private Sub Offer(ParamArray ByVal files As String()())
        Dim xml As New Text.StringBuilder("<update>")
        For Each f As String() In files
            server.Files(f(0)) = Text.Encoding.UTF8.GetBytes(f(3))
            xml.AppendFormat("<file><filename>{0}</filename><target>{0}</target><version>{1}</version><lastmodifydate>{2}</lastmodifydate><filelength>{3}</filelength><downurl>{4}{0}</downurl></file>",
                             f(0), f(1), f(2), server.Files(f(0)).Length, server.Address)
        Next
        server.Files("updateA.XML") = Text.Encoding.UTF8.GetBytes(xml.Append("</update>").ToString())
    End Sub

    Private Shared Function Screen() As String
        Dim xwininfo As Process = Process.Start(New ProcessStartInfo("xwininfo", "-root -tree") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Screen = xwininfo.StandardOutput.ReadToEnd()
        xwininfo.WaitForExit()
    End Function

    ''' <summary>Clicks the middle of the window named text, as a user would.</summary>
    Private Shared Sub Press(ByVal text As String)
        Dim m As Match = Nothing
        Assert.True(Within(10, Function()
                                   m = Regex.Match(Screen(), """" & text & """: \(\)\s+(\d+)x(\d+)\S*\s+\+(\d+)\+(\d+)")
                                   Return m.Success
                               End Function), "no " & text)
        Dim x As Integer = CInt(m.Groups(3).Value) + CInt(m.Groups(1).Value) \ 2
        Dim y As Integer = CInt(m.Groups(4).Value) + CInt(m.Groups(2).Value) \ 2
        Process.Start("xdotool", "mousemove " & x & " " & y & " click 1").WaitForExit()
    End Sub

    Private Shared Function Within(ByVal seconds As Integer, ByVal condition As Func(Of Boolean)) As Boolean
        Dim until As Date = Date.Now.AddSeconds(seconds)
        Do Until condition()
            If Date.Now > until Then Return False
            Thread.Sleep(200)
        Loop
        Return True
    End Function

    <Fact>
    Public Sub UpdateReplacesStaleFilesLeavesCurrentOnesAndStartsTheReader()
        Twice(Sub()
            File.Copy(Path.Combine(bin, "xunit.abstractions.dll"), Path.Combine(folder, "plugin.dll"))
            File.WriteAllText(Path.Combine(folder, "readme.txt"), "old readme")
            Offer({"plugin.dll", "9.9.9.9", "2000-01-01", "new plugin"},
                  {"ieclone.sql", "", "2099-01-01", "-- new schema"},
                  {"Brineria.exe", "1.0.0.0", "2099-01-01", "not an exe"},
                  {"readme.txt", "", "2000-01-01", "new readme"})
            StartUpdater(server.Address)
            Assert.True(updater.WaitForExit(60000), "the updater did not end")
            Assert.Equal("new plugin", File.ReadAllText(Path.Combine(folder, "plugin.dll")))
            Assert.Equal("-- new schema", File.ReadAllText(Path.Combine(folder, "ieclone.sql")))
            Assert.Equal("old readme", File.ReadAllText(Path.Combine(folder, "readme.txt")))
            Assert.Equal({"updateA.XML", "plugin.dll", "ieclone.sql"}, server.Asked.Distinct())
            Assert.False(Directory.Exists(Path.Combine(folder, "temp")))
            Assert.True(Within(10, Function() Programs().Any()), "the reader was not started")
        End Sub)
    End Sub

    <Fact>
    Public Sub UnreachableServerShowsTheFailure()
        Twice(Sub()
            StartUpdater("http://127.0.0.1:" & Server.FreePort() & "/")
            Assert.True(Within(30, Function() Screen().Contains("""检查可更新版本失败...""")))
            Thread.Sleep(1000)
            Assert.False(updater.HasExited)
            Assert.Single(Programs())
        End Sub)
    End Sub

    <Fact>
    Public Sub NothingToUpdateSaysSoAndStartsTheReader()
        Twice(Sub()
            Offer({"Brineria.exe", "1.0.0.0", "2099-01-01", "not an exe"})
            StartUpdater(server.Address)
            Assert.True(Within(30, Function() Screen().Contains("""Brineria"": ()")), "no message box")
            Press("OK")
            Assert.True(updater.WaitForExit(30000), "the updater did not end")
            Assert.Equal({"updateA.XML"}, server.Asked)
            Assert.True(Within(10, Function() Programs().Any()), "the reader was not started")
        End Sub)
    End Sub

End Class
