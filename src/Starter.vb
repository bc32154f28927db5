''' <summary>
''' Holds the shared Lingua built from the UI culture; Main prints ServiceDialog.callService's reply
''' and needs at least four arguments.
''' </summary>
Module Starter
    Public language As New Lingua(System.Globalization.CultureInfo.CurrentUICulture)

    Sub Main(args As String())
        Dim dialog As New ServiceDialog()
        Console.WriteLine(dialog.callService(args(0), args(1), args(2), args(3)))
    End Sub
End Module
