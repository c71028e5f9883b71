' Report class of ListaRepjegyArres.rpt, which CachedListaRepjegyArres creates; the layout's sections and
' parameters are not known, so only the resource name is given.
Public Class ListaRepjegyArres
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "ListaRepjegyArres.rpt"
        End Get
        Set(ByVal Value As String)
        End Set
    End Property

End Class
