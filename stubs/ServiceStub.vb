' Stand-in for the PC Bridge PHP web service, which can't be had here: it listens on this machine
' on the given port, for any host name (so a proxy setting can point the fixed remote host at it),
' and answers each GET with plain text made from the request: the path it asked for (the whole address
' when it came through a proxy), then each query parameter as name=value, a line each.
Imports System.Net
Imports System.Text
Imports System.Threading

Public Module ServiceStub
    Sub Main(args As String())
        Dim listener As HttpListener = Listen(CInt(args(0)))
        Console.WriteLine("Service stand-in listening on port " & args(0))
        Serve(listener)
    End Sub

    Public Sub Start(port As Integer)
        Dim listener As HttpListener = Listen(port)
        Dim worker As New Thread(Sub() Serve(listener)) With {.IsBackground = True}
        worker.Start()
    End Sub

    Private Function Listen(port As Integer) As HttpListener
        Dim listener As New HttpListener()
        listener.Prefixes.Add("http://*:" & port & "/")
        listener.Start()
        Return listener
    End Function

    Private Sub Serve(listener As HttpListener)
        While True
            Dim context As HttpListenerContext = listener.GetContext()
            Dim reply As New StringBuilder(context.Request.RawUrl.Split("?"c)(0) & vbCrLf)
            For Each name As String In context.Request.QueryString
                reply.Append(name & "=" & context.Request.QueryString(name) & vbCrLf)
            Next
            Dim bytes As Byte() = Encoding.UTF8.GetBytes(reply.ToString())
            context.Response.ContentType = "text/plain"
            context.Response.OutputStream.Write(bytes, 0, bytes.Length)
            context.Response.Close()
        End While
    End Sub
End Module
