''' <summary>
''' Gives the viewer a cacheable source for ListaFoglalasUtaslista. No report instance is held here,
''' because every request goes through CreateReport.
''' </summary>
<Global.System.Drawing.ToolboxBitmap(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> Public Class CachedListaFoglalasUtaslista
    Inherits Global.System.ComponentModel.Component
    Implements Global.CrystalDecisions.ReportSource.ICachedReport

#Region " ICachedReport Members "

    ''' <summary>
    ''' The setters of these ICachedReport members throw the value away, so caching behaviour
    ''' changes only by editing the getters.
    ''' </summary>
    Public Overridable Property IsCacheable() As Boolean Implements Global.CrystalDecisions.ReportSource.ICachedReport.IsCacheable
        Get
            Return True
        End Get
        Set(ByVal Value As Boolean)
            ' Do Nothing
        End Set
    End Property

    Public Overridable Property ShareDBLogonInfo() As Boolean Implements Global.CrystalDecisions.ReportSource.ICachedReport.ShareDBLogonInfo
        Get
            Return False
        End Get
        Set(ByVal Value As Boolean)
            ' Do Nothing
        End Set
    End Property

    Public Overridable Property CacheTimeOut() As Global.System.TimeSpan Implements Global.CrystalDecisions.ReportSource.ICachedReport.CacheTimeOut
        Get
            Return Global.CrystalDecisions.ReportSource.CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set(ByVal Value As Global.System.TimeSpan)
            ' Do Nothing
        End Set
    End Property

    Public Overridable Function CreateReport() As Global.CrystalDecisions.CrystalReports.Engine.ReportDocument Implements Global.CrystalDecisions.ReportSource.ICachedReport.CreateReport
        ' A new instance on each call keeps parameter values set on one copy out of the others.
        Dim rptDoc As ListaFoglalasUtaslista = New ListaFoglalasUtaslista()
        ' Copy the site into the new instance
        rptDoc.Site = Me.Site
        ' Return the new instance
        Return rptDoc
    End Function

    Public Overridable Function GetCustomizedCacheKey(ByVal request As Global.CrystalDecisions.Shared.RequestContext) As String Implements Global.CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey
        ' The default cache key is produced internally - by returning null here, we ensure
        ' that result is used.  If you wanted to return your own cache key, you could do that here.
        Return Nothing
    End Function

#End Region
End Class
