Imports System.Net

''' <summary>
''' A static HTTP server on 127.0.0.1 for the updater and download tests: it serves the files put
''' into Files by path and keeps the paths asked for.
''' </summary>
Friend Class Server
    Implements IDisposable

    Public ReadOnly Files As New Dictionary(Of String, Byte())
    Public ReadOnly Asked As New List(Of String)
    Public ReadOnly Address As String
    Private ReadOnly listener As New HttpListener

    Public Sub New()
        Address = "http://127.0.0.1:" & FreePort() & "/"
        listener.Prefixes.Add(Address)
        listener.Start()
        Dim t As New Thread(AddressOf Serve) With {.IsBackground = True}
        t.Start()
    End Sub

    Public Shared Function FreePort() As Integer
        Dim probe As New Sockets.TcpListener(IPAddress.Loopback, 0)
        probe.Start()
        FreePort = CType(probe.LocalEndpoint, IPEndPoint).Port
        probe.Stop()
    End Function

    ''' <summary>
    ''' Answers each request on a thread of its own, as a web server does: the program asks for a
    ''' file a second time while it still holds the first response unread.
    ''' </summary>
    Private Sub Serve()
        Try
            Do
                Dim context As HttpListenerContext = listener.GetContext()
                SyncLock Asked
                    Asked.Add(context.Request.Url.AbsolutePath.TrimStart("/"c))
                End SyncLock
                ThreadPool.QueueUserWorkItem(AddressOf Answer, context)
            Loop
        Catch ex As HttpListenerException
        Catch ex As ObjectDisposedException
        End Try
    End Sub

    Private Sub Answer(ByVal state As Object)
        Dim context As HttpListenerContext = CType(state, HttpListenerContext)
        Dim body As Byte() = Nothing
        Try
            If Files.TryGetValue(context.Request.Url.AbsolutePath.TrimStart("/"c), body) Then
                context.Response.ContentLength64 = body.Length
                context.Response.OutputStream.Write(body, 0, body.Length)
            Else
                context.Response.StatusCode = 404
            End If
            context.Response.Close()
        Catch ex As Exception
        End Try
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If listener.IsListening Then listener.Close()
    End Sub

End Class
