' Report class of ListaFoglalasUtaslista.rpt, which CachedListaFoglalasUtaslista creates; the layout's sections and
' parameters are not known, so only the resource name is given.
Public Class ListaFoglalasUtaslista
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "ListaFoglalasUtaslista.rpt"
        End Get
        Set(ByVal Value As String)
        End Set
    End Property

End Class
