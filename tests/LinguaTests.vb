Imports System.Globalization

Public Class LinguaTests
    <Fact>
    Public Sub NoConnIsItalianOnlyForItalian()
        ' Any Italian-speaking culture yields Italian, since only the two-letter language code is
        ' compared.
        Assert.Equal("Impossibile connettersi al server.", New ZALVORIO.Lingua(New CultureInfo("it-IT")).getNoConn())
        ' German is not "it", so the English fallback is returned.
        Assert.Equal("Unable to connect to the server.", New ZALVORIO.Lingua(New CultureInfo("de-DE")).getNoConn())
    End Sub
End Class
