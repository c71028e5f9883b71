' Report class of ListaFoglalasIrodankentOsszesitve.rpt, which CachedListaFoglalasIrodankentOsszesitve creates; the layout's sections and
' parameters are not known, so only the resource name is given.
Public Class ListaFoglalasIrodankentOsszesitve
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "ListaFoglalasIrodankentOsszesitve.rpt"
        End Get
        Set(ByVal Value As String)
        End Set
    End Property

End Class
