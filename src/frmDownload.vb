' Downloads the file at DLURL, saves it on the user's desktop, and shows progress and a countdown
' before the form closes. When the form loads, a first request reads only the response length to
' show the size, and is then aborted. Clicking OK runs Downfiles, which reads the body in 8 KB
' chunks into memory, takes a file name from the URL, picks a free "(n)" variant if that name is
' taken, writes the file and starts Timer2. Timer2 closes the form after three one-second ticks.
' Errors from either step are shown in frmError. DLURL must be set before the form loads.
Imports System.Net
Imports System.IO
Imports System
Public Class frmDownload
    Public DLURL As String
    ''' <summary>
    ''' Counts Timer2 ticks for the close countdown.
    ''' </summary>
    Dim myt As Integer = 0
    Dim allsize As Integer = 0
    ''' <summary>
    ''' Holds the size of the last chunk read, not the running total.
    ''' </summary>
    Dim nowsize As Integer = 0
    Private Sub frmDownload_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblInfo.Text = "下载地址: " & DLURL
        Dim hwq As System.Net.HttpWebRequest = Nothing
        Try
            ' Create a new request to the mentioned URL.    
            hwq = DirectCast(WebRequest.Create(DLURL), HttpWebRequest)
            ' FILE SIZE
            Dim filesize As Long = hwq.GetResponse.ContentLength
            ' 1048576 bytes is one MiB, so 3145728 bytes shows as 3M; smaller files show whole
            ' kilobytes by integer division, so 2500 bytes shows as 2K.
            If filesize > 1048576 Then
                Label3.Text = "文件大小:" & Math.Round(filesize / 1048576, 2) & "M/" & Math.Round(filesize / 1048576, 2) & "M"
            Else
                Label3.Text = "文件大小:" & (filesize \ 1024) & "K/" & (filesize \ 1024) & "K"
            End If
            ' Abort the Request. 
            hwq.Abort()
        Catch ex As Exception
            Dim frmerr = New frmError
            frmerr.err = ex
            frmerr.ShowDialog()
        End Try
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Call Downfiles()
    End Sub

    Private Sub Downfiles()
        Dim s As Stream = Nothing
        Dim myWebRequest As HttpWebRequest = Nothing
        Dim iStreamSize As Long
        'Declare a bytes stream to store the bytes that to be gonna be read
        Dim iByteSize As Integer
        Dim offset As Integer
        Dim wreMyWebClient As New System.Net.WebClient()
        'Write the file content to FileStream
        Dim fs As FileStream = Nothing
        Dim parts As System.Array
        Dim SaveasFilename As String
        Try
            offset = 0
            myWebRequest = DirectCast(WebRequest.Create(DLURL), HttpWebRequest)
            Dim response As HttpWebResponse
            Dim bytStream(8191) As Byte
            Dim content As New MemoryStream()
            response = DirectCast(myWebRequest.GetResponse(), HttpWebResponse)
            s = wreMyWebClient.OpenRead(DLURL)
            ' The length comes from myWebRequest, while the bytes are read through a separate
            ' WebClient stream. A length of -1 (unknown) is clamped to 0, which leaves the bar at
            ' Maximum 0.
            iStreamSize = Math.Max(0L, response.ContentLength)
            'Read the bytes from the stream and store them as they arrive
            allsize = CInt(Math.Min(iStreamSize, Integer.MaxValue))
            Progressdownload.Minimum = 0
            ' ProgressBar takes Integer values, so lengths above Integer.MaxValue are capped.
            Progressdownload.Maximum = CInt(Math.Min(iStreamSize, Integer.MaxValue))
            Progressdownload.Value = 0
            Do
                iByteSize = s.Read(bytStream, 0, bytStream.Length)
                If iByteSize = 0 Then
                    Exit Do
                End If
                content.Write(bytStream, 0, iByteSize)
                offset += iByteSize
                ' The cap keeps Value legal when more bytes arrive than the announced length, for
                ' example when the length is unknown.
                Progressdownload.Value = Math.Min(offset, Progressdownload.Maximum)
                nowsize = iByteSize
            Loop
            If InStr(DLURL, "/") > 0 Then
                ' The name is the last part of the url's path, without its query; for a path that
                ' ends in "/" it is the part before that, and for no path the host.
                parts = Split(New Uri(DLURL).GetComponents(UriComponents.Host Or UriComponents.Path, UriFormat.UriEscaped).TrimEnd("/"c), "/")
                SaveasFilename = parts(UBound(parts))
            Else
                ' With no "/" in DLURL, only the status text is set and SaveasFilename stays
                ' Nothing.
                Label2.Text = "下载文件出错"
            End If
            ' Create a new File and write the content to it. 
            If File.Exists(Environment.GetFolderPath(Environment.SpecialFolder.Desktop) & "\" & SaveasFilename) Then
                'Get file ext

                Dim fileExt As String
                Dim fileName As String = SaveasFilename
                ' For "report.v2.pdf", fileExt is ".pdf" and fileName is "report.v2". With no dot,
                ' fileExt stays Nothing, which joins as an empty string.
                If Not InStr(SaveasFilename, ".") = 0 Then
                    parts = Split(SaveasFilename, ".")
                    fileExt = "." & parts(UBound(parts))
                    fileName = SaveasFilename.Substring(0, SaveasFilename.Length - fileExt.Length)
                End If
                'Exist File
                For i As Integer = 1 To 1000
                    ' The first free name from "(1)" to "(1000)" is used. If all of them exist,
                    ' the name is unchanged and FileMode.Create overwrites that file.
                    If Not File.Exists(Environment.GetFolderPath(Environment.SpecialFolder.Desktop) & "\" & fileName & "(" & i & ")" & fileExt) Then
                        SaveasFilename = fileName & "(" & i & ")" & fileExt
                        Exit For
                    End If
                Next
            End If
            fs = New FileStream(Environment.GetFolderPath(Environment.SpecialFolder.Desktop) & "\" & SaveasFilename, FileMode.Create)
            ' GetBuffer returns the whole backing array, which can be longer than the data, so
            ' only content.Length bytes are written.
            fs.Write(content.GetBuffer(), 0, CInt(content.Length))
            Label2.Text = "下载完成，文件已经保存到桌面,文件名" & SaveasFilename
            btnOK.Text = "下载完成，3秒后自动关闭"
            btnOK.Width = 150
            btnOK.Enabled = False
            ' Each one-second tick of Timer2 advances the countdown in Timer2_Tick.
            Timer2.Interval = 1000
            Timer2.Enabled = True
            'Flush the stream and close the FileStream.
            fs.Flush()
            fs.Close()
            myWebRequest.Abort()
            s.Close()
        Catch ex As Exception
            ' Closes or aborts only what was opened before the failure.
            If fs IsNot Nothing Then fs.Close()
            If s IsNot Nothing Then s.Close()
            If myWebRequest IsNot Nothing Then myWebRequest.Abort()
            Dim frmerr = New frmError
            frmerr.err = ex
            frmerr.ShowDialog()
        End Try
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        myt += 1
        ' The text shows 2 after the first tick and 1 after the second, and the form closes on the
        ' third.
        btnOK.Text = "完成，" & 3 - myt & "秒后自动关闭"
        If myt = 3 Then
            Me.Close()
        End If
    End Sub
End Class
