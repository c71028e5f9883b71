Imports Xunit

''' <summary>
''' Checks BradeNoConfig's text form. Settings set on one config and written out with ToString come
''' back unchanged when a fresh config reads that text with FromString. FromString throws
''' ConfigfileFormatException for a bare "&lt;konfigT/&gt;" text.
''' </summary>
Public Class BradeNoConfigTests

    <Fact>
    Public Sub WrittenConfigReadsBack()
        Dim written As New BradeNoConfig(New BradeNoConfigDS)
        written.SQLHostname = "127.0.0.1"
        written.SQLPort = 14330
        written.SQLLogin = "bradeno"
        written.iServer_UpdateURL = "http://127.0.0.1:8080/update/"

        Dim read As New BradeNoConfig(New BradeNoConfigDS)
        read.FromString(written.ToString())

        Assert.Equal("127.0.0.1", read.SQLHostname)
        Assert.Equal(14330, read.SQLPort)
        Assert.Equal("bradeno", read.SQLLogin)
        Assert.Equal("http://127.0.0.1:8080/update/", read.iServer_UpdateURL)
    End Sub

    <Fact>
    Public Sub ConfigWithoutPrefixIsRefused()
        Dim config As New BradeNoConfig(New BradeNoConfigDS)
        Assert.Throws(Of BradeNoConfig.ConfigfileFormatException)(Sub() config.FromString("<konfigT/>"))
    End Sub
End Class
