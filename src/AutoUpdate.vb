Imports System.IO
Imports System.Net
Imports System.Data
Imports System.Windows.Forms
Imports System.Threading
Imports System.Xml

Public Class AutoUpdate
    ''' <summary>
    ''' Temp folder under the startup directory. Connectsvr downloads the descriptor here, Downfiles
    ''' saves each downloaded file here, UpdateFile copies from here, and DelTmpFiles removes it at
    ''' the end.
    ''' </summary>
    Private Tempfolder As String = Application.StartupPath & "\temp"

    ''' <summary>
    ''' Base URL for updates. The descriptor name is appended by plain concatenation, so the value
    ''' has to end with a slash.
    ''' </summary>
    Public address As String = "http://update.novelreader.example/"
    ''' <summary>
    ''' Holds the parsed descriptor. The code reads a table named "file" with the columns filename,
    ''' target, version, lastmodifydate, filelength and downurl. ChkUpdateMethod deletes the rows
    ''' that are already current, so later steps only see files still to fetch.
    ''' </summary>
    Dim UPdateDataSet As New DataSet
    Dim MyWebClient As New WebClient
    ''' <summary>
    ''' Sum of the filelength values of the remaining rows, filled by ChkAlldownloadbyte and used as
    ''' the maximum of the overall progress bar.
    ''' </summary>
    Dim Alldownloadbyte As Integer
    ''' <summary>
    ''' Worker thread that runs Downfiles. The Closing handler checks its state, and Button1 aborts
    ''' it.
    ''' </summary>
    Dim t As Thread
    Dim OldVer As String
    Dim NewVer As String


    ''' <summary>
    ''' Downloads the descriptor into the temp folder, creating the folder first if needed. Any
    ''' failure only sets the error icon and status. Getnewversion then finds the file missing and
    ''' stops.
    ''' </summary>
    Private Sub Connectsvr()
        'Connect to the svr which is provided the update-desc-file
        'if the files-Directory exists then not create,then downfiles

        Try
            If Directory.Exists(Tempfolder) = False Then Directory.CreateDirectory(Tempfolder)
            MyWebClient.DownloadFile(address & "updateA.XML", Tempfolder + "\updateA.xml")
        Catch ex As Exception
            PictureBox1.Image = My.Resources._error
            LblStatus.Text = "检查可更新版本失败..."

        End Try


    End Sub

    ''' <summary>
    ''' Parses the downloaded descriptor into UPdateDataSet. Failures are reported on the form and
    ''' leave the data set without tables, which each later step checks before using it.
    ''' </summary>
    Private Sub Getnewversion()
        'Get the update-desc-file and load them into a DataSet


        Try
            If File.Exists(Tempfolder + "\updateA.xml") = False Then
                PictureBox1.Image = My.Resources._error
                LblStatus.Text = "检查可更新版本失败,请检查网络或服务器设置..."
                Exit Sub
            End If
            Dim settings As New XmlReaderSettings
            ' DTDs are skipped and no resolver is set, so the reader does not fetch external
            ' resources referenced by the downloaded XML.
            settings.DtdProcessing = DtdProcessing.Ignore
            settings.XmlResolver = Nothing
            Using reader As XmlReader = XmlReader.Create(Tempfolder & "\updateA.xml", settings)
                Me.UPdateDataSet.ReadXml(reader)
            End Using

            If Me.UPdateDataSet.Tables.Count = 0 Then
                PictureBox1.Image = My.Resources._error
                LblStatus.Text = "检查可更新版本失败..."

                Exit Sub
            End If

            If Me.UPdateDataSet.Tables(0).Rows.Count <= 0 Or Me.UPdateDataSet Is Nothing Then
                PictureBox1.Image = My.Resources._error
                LblStatus.Text = "检查可更新版本失败..."

            End If
        Catch ex As Exception
            PictureBox1.Image = My.Resources._error
            LblStatus.Text = "检查可更新版本失败..."

        End Try

    End Sub

    ''' <summary>
    ''' Filters the descriptor down to outdated files. It then either tells the user nothing needs
    ''' updating and hides the form, or shows the versions of the first remaining file and totals
    ''' the download size.
    ''' </summary>
    Private Sub ChkUpdate()

        'If file needs to be updated then continue else exit
        ChkUpdateMethod()
        If Me.UPdateDataSet.Tables.Count = 0 Then
            PictureBox1.Image = My.Resources._error
            LblStatus.Text = "检查可更新版本失败..."
            Exit Sub
        End If


        If Me.UPdateDataSet.Tables("file").Rows.Count = 0 Then
            MsgBox("您目前的版本已经是最新版,不需要升级。")
            ' Hide goes through Invoke because this code runs on the worker thread.
            Me.Invoke(New MethodInvoker(AddressOf Me.Hide))
        Else
            ' Getcurversion returns Nothing when the version can't be read, so in that case the
            ' label shows only its prefix.
            Label2.Text = "当前版本：" & Getcurversion(Application.StartupPath & "\" & Me.UPdateDataSet.Tables("file").Rows(0).Item("target"))
            Label3.Text = "服务器版本：" & Me.UPdateDataSet.Tables("file").Rows(0).Item("version")
            ChkAlldownloadbyte()
        End If
    End Sub

    ''' <summary>
    ''' Body of the worker thread. It connects, parses and filters, then downloads each remaining
    ''' file into the temp folder. It then copies the files over the installed ones, clears the temp
    ''' folder and starts the application. Each step reports through the shared picture box and
    ''' status label.
    ''' </summary>
    Private Sub Downfiles()
        'Get the updated files from the svr and load into 

        PictureBox1.Image = My.Resources.Link
        LblStatus.Text = "正在检查可用更新..."

        Connectsvr()

        PictureBox1.Image = My.Resources.Link
        LblStatus.Text = "正在检查可用更新..."

        Getnewversion()

        PictureBox1.Image = My.Resources.Link
        LblStatus.Text = "正在检查可用更新..."

        ChkUpdate()

        PictureBox1.Image = My.Resources.Link
        LblStatus.Text = "正在下载更新文件..."

        Dim ReadBytes As Long
        Dim TempFile As FileStream
        Dim i As Integer
        Dim BytesRead As Integer
        Dim buffer() As Byte
        Dim stmResponse As HttpWebResponse
        Dim stmRequest As HttpWebRequest = Nothing
        Dim DataStream As Stream = Nothing
        Dim CntRead As Integer
        Dim FileWebClient As WebClient = New WebClient
        Progressdownload.Minimum = 0
        ' The overall bar spans the byte total summed by ChkAlldownloadbyte during ChkUpdate.
        Progressdownload.Maximum = Alldownloadbyte
        Progressdownload.Value = 0
        If Me.UPdateDataSet.Tables.Count = 0 Then
            PictureBox1.Image = My.Resources._error
            LblStatus.Text = "检查可更新版本失败..."
            Exit Sub
        End If
        Try
            For i = 0 To UPdateDataSet.Tables("file").Rows.Count - 1
                Label5.Text = "当前下载文件：" & UPdateDataSet.Tables("file").Rows(i).Item("filename")
                Label10.Text = (i + 1) & "/" & UPdateDataSet.Tables("file").Rows.Count
                ProgressCdownload.Minimum = 0

                CntRead = 0
                ' The buffer is sized from the descriptor's filelength; for example, 2048 gives
                ' indexes 0 to 2047. The whole file is held in memory and written in one go after
                ' the read loop.
                ReDim buffer(UPdateDataSet.Tables("file").Rows(i).Item("filelength") - 1)
                stmRequest = CType(WebRequest.Create(UPdateDataSet.Tables("file").Rows(i).Item("downurl")), HttpWebRequest)
                stmResponse = CType(stmRequest.GetResponse, HttpWebResponse)
                DataStream = FileWebClient.OpenRead(UPdateDataSet.Tables("file").Rows(i).Item("downurl"))
                ReadBytes = buffer.Length
                ProgressCdownload.Maximum = ReadBytes
                ProgressCdownload.Value = 0
                ' The condition never changes inside the loop, so it ends through the BytesRead =
                ' 0 check at end of stream.
                Do While UPdateDataSet.Tables("file").Rows(i).Item("filelength") > 0

                    ' Each Read fills the buffer from CntRead onward, asking only for the space
                    ' still free. For example, with a 2048-byte file whose first read returns
                    ' 1500, the next read starts at offset 1500 and asks for 548.
                    BytesRead = DataStream.Read(buffer, CntRead, ReadBytes)

                    If BytesRead = 0 Then Exit Do
                    CntRead = CntRead + BytesRead
                    ReadBytes = ReadBytes - BytesRead
                    ProgressCdownload.Value += BytesRead
                    Progressdownload.Value += BytesRead
                    ' Above 1 MiB the label shows megabytes rounded to two places; otherwise it
                    ' shows whole kilobytes by integer division. For example, 1572864 bytes shows
                    ' 1.5M and 512000 shows 500K.
                    If Progressdownload.Value > 1048576 Then
                        Label6.Text = Math.Round(Progressdownload.Value / 1048576, 2) & "M/" & Math.Round(Progressdownload.Maximum / 1048576, 2) & "M"

                    Else
                        Label6.Text = Progressdownload.Value \ 1024 & "K/" & Progressdownload.Maximum \ 1024 & "K"

                    End If
                Loop

                ' PathInsideFolder throws for a filename that resolves outside the temp folder,
                ' and the Catch below reports that as a download failure.
                TempFile = New FileStream(PathInsideFolder(Tempfolder, Convert.ToString(UPdateDataSet.Tables("file").Rows(i).Item("filename"))), FileMode.Create)
                TempFile.Write(buffer, 0, buffer.Length)
                TempFile.Flush()
                TempFile.Close()
                stmRequest.Abort()
                DataStream.Close()
            Next
            ' Sets the overall bar to full once every file is saved.
            Progressdownload.Value = Alldownloadbyte
        Catch ex As Exception
            PictureBox1.Image = My.Resources._error
            LblStatus.Text = "下载更新文件失败..."
            Exit Sub
        End Try


        PictureBox1.Image = My.Resources.Ready
        LblStatus.Text = "正在更新文件..."

        ' The copy runs before the deletion, so the temp copies still exist when UpdateFile reads
        ' them.
        UpdateFile()
        DelTmpFiles()

        PictureBox1.Image = My.Resources.Ready
        LblStatus.Text = "正在启动应用程序..."

        Startexe()


    End Sub

    ''' <summary>
    ''' Adds each remaining row's filelength to Alldownloadbyte. Errors such as a non-numeric length
    ''' are swallowed, which leaves whatever partial sum was reached.
    ''' </summary>
    Private Sub ChkAlldownloadbyte()
        'check all the bytes to show the total-progressbar-evrey-time the file has been provided
        If Me.UPdateDataSet.Tables.Count = 0 Then
            PictureBox1.Image = My.Resources._error
            LblStatus.Text = "检查可更新版本失败..."
            Exit Sub
        End If
        Try
            For i As Integer = 0 To UPdateDataSet.Tables("file").Rows.Count - 1
                Alldownloadbyte += UPdateDataSet.Tables("file").Rows(i).Item("filelength")
            Next
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' A target that exists counts as current when its file version equals the row's version. With
    ''' an empty version, it counts as current when its creation time is at least lastmodifydate.
    ''' After each delete the sub restarts itself, because row indexes have shifted. Targets that
    ''' don't exist stay in the list and get downloaded.
    ''' </summary>
    Private Sub ChkUpdateMethod()
        ' if the file needs to be updated then go ahead,else delete the updated-file-row
        ' if datatable files's rows =0,the process will be stopped
        If Me.UPdateDataSet.Tables.Count = 0 Then
            PictureBox1.Image = My.Resources._error
            LblStatus.Text = "检查可更新版本失败..."
            Exit Sub
        End If
        Try
            For k As Integer = 0 To UPdateDataSet.Tables(0).Rows.Count - 1

                If File.Exists(Application.StartupPath + "\" & UPdateDataSet.Tables("file").Rows(k).Item("target")) Then
                    If UPdateDataSet.Tables("file").Rows(k).Item("version") <> "" Then

                        If Getcurversion(Application.StartupPath + "\" & UPdateDataSet.Tables("file").Rows(k).Item("target")) = UPdateDataSet.Tables("file").Rows(k).Item("version") Then
                            UPdateDataSet.Tables("file").Rows(k).Delete()
                            ChkUpdateMethod()
                            Exit Sub
                        End If
                    Else
                        If System.IO.File.GetCreationTime(Application.StartupPath + "\" & UPdateDataSet.Tables("file").Rows(k).Item("target")) >= CDate(UPdateDataSet.Tables("file").Rows(k).Item("lastmodifydate")) Then
                            UPdateDataSet.Tables("file").Rows(k).Delete()
                            ChkUpdateMethod()
                            Exit Sub
                        End If
                    End If
                End If
            Next
        Catch ex As Exception
            MsgBox(ex.ToString)
            PictureBox1.Image = My.Resources._error
            LblStatus.Text = "升级失败,无法分析更新版本..."
        End Try
    End Sub

    ''' <summary>
    ''' Reads the FileVersion string from the file's version resource, or returns Nothing if that
    ''' throws.
    ''' </summary>
    Private Function Getcurversion(ByVal filepath As String) As String
        Try
            Return System.Diagnostics.FileVersionInfo.GetVersionInfo(filepath).FileVersion
        Catch ex As Exception
            Return Nothing
        End Try


    End Function

    ''' <summary>
    ''' Resolves relativePath under baseDir and throws if the result leaves it. The base gets
    ''' exactly one trailing backslash, so a sibling such as "temp2" can't pass the prefix test for
    ''' "temp". For example, "..\x.dll" under C:\app\temp resolves to C:\app\x.dll and is rejected.
    ''' </summary>
    Private Function PathInsideFolder(ByVal baseDir As String, ByVal relativePath As String) As String
        Dim basePath As String = Path.GetFullPath(baseDir.TrimEnd("\"c) & "\")
        Dim fullPath As String = Path.GetFullPath(basePath & relativePath)
        If Not fullPath.StartsWith(basePath, StringComparison.OrdinalIgnoreCase) Then
            Throw New IOException("Path is outside the target directory: " & relativePath)
        End If
        Return fullPath
    End Function
    ''' <summary>
    ''' Overwrites each target under the startup folder with its downloaded copy, with both paths
    ''' checked by PathInsideFolder. The first failure stops the remaining copies and shows one
    ''' message.
    ''' </summary>
    Private Sub UpdateFile()
        'Replace the old file with the updated file
        If Me.UPdateDataSet.Tables.Count = 0 Then
            PictureBox1.Image = My.Resources._error
            LblStatus.Text = "检查可更新版本失败..."
            Exit Sub
        End If
        Try
            For m As Integer = 0 To Me.UPdateDataSet.Tables("file").Rows.Count - 1
                File.Copy(PathInsideFolder(Tempfolder, Convert.ToString(Me.UPdateDataSet.Tables("file").Rows(m).Item("filename"))), PathInsideFolder(Application.StartupPath, Convert.ToString(Me.UPdateDataSet.Tables("file").Rows(m).Item("target"))), True)
            Next
        Catch ex As Exception
            MsgBox("升级到新版本失败,可能应用程序未关闭...")
        End Try

    End Sub

    ''' <summary>
    ''' Deletes the files in the temp folder, then the folder itself. A non-recursive
    ''' Directory.Delete needs the folder empty, so a subfolder would make it throw, and the
    ''' exception text is shown.
    ''' </summary>
    Private Sub DelTmpFiles()
        Try
            DeleteFiles(Me.dirChild(Tempfolder))
            Directory.Delete(Tempfolder)
        Catch ex As Exception
            MsgBox(ex.ToString)

        End Try

    End Sub


    Private Sub DeleteFiles(ByVal strFiles() As String)

        ' UBound of an empty array is -1, so the loop body doesn't run then.
        For intFlag As Short = 0 To CType(UBound(strFiles), Short)

            File.Delete(strFiles(intFlag))
        Next intFlag
    End Sub

    Private ReadOnly Property dirChild(ByVal str_path As String) As System.Array
        'load all files in the directory into a Array
        Get
            Return System.IO.Directory.GetFiles(str_path)
        End Get
    End Property

    ''' <summary>
    ''' Launches the application's executable from the startup folder. End then terminates this
    ''' process at once. A failure to launch is shown in a frmError dialog.
    ''' </summary>
    Private Sub Startexe()
        Try
            System.Diagnostics.Process.Start(Path.Combine(Application.StartupPath, "Brineria.exe"))
            End
            Application.Exit()
        Catch ex As Exception
            Dim s As New frmError
            s.err = ex
            s.ShowDialog()
        End Try

    End Sub


    Private Sub AutoUpdate_Closing(ByVal sender As System.Object, _
                              ByVal e As  _
                               System.ComponentModel.CancelEventArgs) Handles Me.Closing

        ' Closing is cancelled while the worker is running or blocked, which keeps the form open
        ' during the update.
        If t.ThreadState = System.Threading.ThreadState.Running Or _
             t.ThreadState = System.Threading.ThreadState.WaitSleepJoin Then e.Cancel = True
        If Not e.Cancel Then Dispose()
    End Sub
    Private Sub AutoUpdate_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' When another process with the same name is already running, this form disposes itself
        ' and stops loading.
        If Process.GetProcessesByName(Process.GetCurrentProcess.ProcessName).Length > 1 Then
            Me.Dispose()
            Exit Sub
        End If
        ' Turned off so that Downfiles can set labels, images and progress bars directly from the
        ' worker thread.
        Control.CheckForIllegalCrossThreadCalls = False
        t = New Thread(AddressOf Downfiles)
        t.Start()

    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Aborts the worker thread before closing the form.
        t.Abort()
        Me.Close()
    End Sub
End Class
