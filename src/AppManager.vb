''' <summary>
''' The program's app-wide part: the database's connection string and the start, which picks the
''' window from the command line.
''' </summary>
Module AppManager

    'ieclone.mdb 在程序目录下
    Public ConnString As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Application.StartupPath & "\ieclone.mdb"

    '无参数: 阅读器; /update [地址]: 在线更新; 其他: 下载该地址的文件
    Sub Main(ByVal args() As String)
        If args.Length = 0 Then
            Application.Run(New txtform)
        ElseIf args(0) = "/update" Then
            Dim f As New AutoUpdate
            If args.Length > 1 Then f.address = args(1)
            Application.Run(f)
        Else
            Dim f As New frmDownload
            f.DLURL = args(0)
            Application.Run(f)
        End If
    End Sub

End Module
