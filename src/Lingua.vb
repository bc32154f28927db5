''' <summary>
''' Chooses Italian text only when the culture's two-letter language code is "it", otherwise
''' English; getNoConn returns the connection-failure message in that language.
''' </summary>
Public Class Lingua
    Private ReadOnly italiano As Boolean

    Public Sub New(culture As System.Globalization.CultureInfo)
        italiano = culture.TwoLetterISOLanguageName = "it"
    End Sub

    Public Function getNoConn() As String
        If italiano Then Return "Impossibile connettersi al server."
        Return "Unable to connect to the server."
    End Function
End Class
