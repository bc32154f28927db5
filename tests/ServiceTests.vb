Imports System.IO
Imports System.Net

Public Class ServiceTests
    Private Const Port As Integer = 8391
    ''' <summary>
    ''' Server must name the same port as Port, since it points at the stub started there.
    ''' </summary>
    Private Const Server As String = "http://127.0.0.1:8391"
    ''' <summary>
    ''' Every expected reply ends with these two login parameters, which the dialog sends after the
    ''' caller's own.
    ''' </summary>
    Private Const Logins As String = "usLogin=YOUR_SERVICE_USER" & vbCrLf & "psLogin=YOUR_SERVICE_PASSWORD" & vbCrLf

    ''' <summary>
    ''' Runs once, before the first test instance exists, starting the stub on a background thread
    ''' for all tests here.
    ''' </summary>
    Shared Sub New()
        Global.ServiceStub.ServiceStub.Start(Port)
    End Sub

    <Fact>
    Public Sub MainWritesTheReplyToTheCall()
        Dim output As New StringWriter()
        ' Redirecting console output lets the test read what Main writes.
        Console.SetOut(output)
        ZALVORIO.Starter.Main({Server, "status", "id=5&name=demo", "1"})
        Dim written As String = output.ToString()
        ' The service name "status" reaches the stub as the path /status.php.
        Assert.Contains("/status.php", written)
        Assert.Contains("id=5", written)
        Assert.Contains("name=demo", written)
    End Sub

    <Fact>
    Public Sub CallServiceSendsTheParametersThenTheLogins()
        Dim dialog As New ZALVORIO.ServiceDialog()
        Assert.Equal("/status.php" & vbCrLf & "id=5" & vbCrLf & "name=demo" & vbCrLf & Logins,
                     dialog.callService(Server, "status", "id=5&name=demo", "1"))
        ' An empty query still sends the login parameters after the path.
        Assert.Equal("/status.php" & vbCrLf & Logins, dialog.callService(Server, "status", "", "1"))
    End Sub

    <Fact>
    Public Sub CallService2SendsItsCall()
        Assert.Equal("/list.php" & vbCrLf & "id=7" & vbCrLf & Logins,
                     New ZALVORIO.ServiceDialog().callService2(Server, "list", "id=7"))
    End Sub

    <Fact>
    Public Sub CallServiceEvrifenGoesToTheFixedHost()
        ' Through a proxy the stub echoes the whole address, showing the request goes to the fixed
        ' host instead of the server argument.
        WebRequest.DefaultWebProxy = New WebProxy(Server)
        Try
            Assert.Equal("http://www.remote-service.example/service/check.php" & vbCrLf & "id=7" & vbCrLf & Logins,
                         New ZALVORIO.ServiceDialog().callServiceEvrifen("http://127.0.0.1:1", "check", "id=7"))
        Finally
            ' Clearing the proxy keeps later tests connecting directly to the stub.
            WebRequest.DefaultWebProxy = Nothing
        End Try
    End Sub

    <Fact>
    Public Sub FailuresWithoutDialogReturnFailConnection()
        Dim dialog As New ZALVORIO.ServiceDialog()
        ' Nothing listens on loopback port 1, so both calls fail and return this marker text,
        ' spaces included.
        Assert.Equal(" FAIL CONNECTION ", dialog.callService("http://127.0.0.1:1", "status", "", "3"))
        Assert.Equal(" FAIL CONNECTION ", dialog.callService2("http://127.0.0.1:1", "status", ""))
    End Sub
End Class
