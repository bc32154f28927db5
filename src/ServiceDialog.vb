Imports System.IO
Imports System.Text
Imports System.Net

Public Class ServiceDialog
    ''' <summary>
    ''' Shared by all three methods, this holds the last response text or the " FAIL CONNECTION "
    ''' marker, and each method returns it, so a later call overwrites what an earlier one returned.
    ''' </summary>
    Private stref As String = ""

    ''' <summary>
    ''' Because params is ByRef, the caller's own variable keeps the login pair appended after the
    ''' call, so passing the same variable twice appends it twice.
    ''' </summary>
    Public Function callService(ByRef server As String, ByRef action As String, ByRef params As String, ByRef tipoAccount As String) As Object
        Try
            ' A Nothing params throws here, inside the Try, so it ends in the failure branch
            ' below.
            If params.Equals("") Then
                params = "usLogin=YOUR_SERVICE_USER&psLogin=YOUR_SERVICE_PASSWORD"
            Else
                params = params & "&usLogin=YOUR_SERVICE_USER&psLogin=YOUR_SERVICE_PASSWORD"
            End If

            Dim request As WebRequest = WebRequest.Create(server & "/" & action & ".php?" & params)
            Using response As WebResponse = request.GetResponse()
                Dim sb As New StringBuilder("")
                Dim reader As StreamReader = New StreamReader(response.GetResponseStream(), System.Text.Encoding.UTF8)
                While Not reader.EndOfStream
                    ' Every line, including the last, gets a CRLF, so "ok" comes back as "ok" plus
                    ' CRLF, and an empty body comes back as "".
                    sb.Append(reader.ReadLine() & vbCrLf)
                End While
                stref = sb.ToString
            End Using
        Catch ex As Exception
            stref = " FAIL CONNECTION "

            ' Account type "3" fails silently and returns the marker; every other value shows the
            ' no-connection message and asks the application to exit, after which the marker is
            ' still returned.
            If tipoAccount.Equals("3") Then
            ElseIf tipoAccount.Equals("5") Then
                MsgBox(Starter.language.getNoConn, , "PC Bridge")
                System.Windows.Forms.Application.Exit()
            ElseIf tipoAccount.Equals("4") Then
                MsgBox(Starter.language.getNoConn, , "PC Bridge")
                System.Windows.Forms.Application.Exit()
            Else
                MsgBox(Starter.language.getNoConn, , "PC Bridge")
                System.Windows.Forms.Application.Exit()
            End If

        End Try
        Return stref
    End Function

    ''' <summary>
    ''' Same request as callService, but a failure only sets the marker, with leading and trailing
    ''' spaces, which the caller must compare against.
    ''' </summary>
    Public Function callService2(ByRef server As String, ByRef action As String, ByRef params As String) As Object

        Try
            If params.Equals("") Then
                params = "usLogin=YOUR_SERVICE_USER&psLogin=YOUR_SERVICE_PASSWORD"
            Else
                params = params & "&usLogin=YOUR_SERVICE_USER&psLogin=YOUR_SERVICE_PASSWORD"
            End If

            Dim request As WebRequest = WebRequest.Create(server & "/" & action & ".php?" & params)
            Using response As WebResponse = request.GetResponse()
                Dim sb As New StringBuilder("")
                Dim reader As StreamReader = New StreamReader(response.GetResponseStream(), System.Text.Encoding.UTF8)
                While Not reader.EndOfStream
                    sb.Append(reader.ReadLine() & vbCrLf)
                End While
                stref = sb.ToString
            End Using
        Catch ex As Exception
            stref = " FAIL CONNECTION "
        End Try

        Return stref
    End Function

    Public Function callServiceEvrifen(ByRef server As String, ByRef action As String, ByRef params As String) As Object
        Try
            If params.Equals("") Then
                params = "usLogin=YOUR_SERVICE_USER&psLogin=YOUR_SERVICE_PASSWORD"
            Else
                params = params & "&usLogin=YOUR_SERVICE_USER&psLogin=YOUR_SERVICE_PASSWORD"
            End If

            ' The server argument is not used; the request always goes to this fixed base address.
            Dim request As WebRequest = WebRequest.Create("http://www.remote-service.example/service/" & action & ".php?" & params)
            Using response As WebResponse = request.GetResponse()
                Dim sb As New StringBuilder("")
                Dim reader As StreamReader = New StreamReader(response.GetResponseStream(), System.Text.Encoding.UTF8)
                While Not reader.EndOfStream
                    sb.Append(reader.ReadLine() & vbCrLf)
                End While
                stref = sb.ToString
            End Using
        Catch ex As Exception
            stref = " FAIL CONNECTION "

            MsgBox(Starter.language.getNoConn, , "PC Bridge")
            TechRDP.distruggi()
        End Try
        Return stref
    End Function

End Class
