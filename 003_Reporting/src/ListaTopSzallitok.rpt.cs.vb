<System.Drawing.ToolboxBitmapAttribute(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")>  _
Public Class CachedListaTopSzallitok
	Inherits System.ComponentModel.Component
    Implements CrystalDecisions.ReportSource.ICachedReport
	
	'''<summary>
	'''Constructor
    ''' Creates a instance of the report object
	'''</summary>
    Public Sub New()
		MyBase.New
	End Sub
	
	'''<summary>
	'''Flag showing whether or not this ReportSource can be exported to the Report Page Cache
	'''</summary>
    Public Overridable Property IsCacheable() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.IsCacheable
        Get
            ' This is always true. The setter discards any assigned value, so caching cannot be
            ' switched off by setting this property.
            Return true
        End Get
        Set
        End Set
	End Property
	
	'''<summary>
	'''Flag showing whether or not, when used in a Sub Report, pages should be queried
    '''   from this report's own internal Page Cache.
	'''</summary>
    Public Overridable Property ShareDBLogonInfo() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.ShareDBLogonInfo
        Get
            ' This is always false, and the setter ignores assignments.
            Return false
        End Get
        Set
        End Set
	End Property

	'''<summary>
	'''Time span from the creation of a Page Cache until the Page Cache expires
	'''</summary>
    Public Overridable Property CacheTimeOut() As System.TimeSpan Implements CrystalDecisions.ReportSource.ICachedReport.CacheTimeOut
        Get
            Return CrystalDecisions.ReportSource.CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set
        End Set
	End Property
	
	'''<summary>
	'''Method call to create instance of report for those objects caching it.
	'''</summary>
    Public Overridable Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument Implements CrystalDecisions.ReportSource.ICachedReport.CreateReport
        ' Each call builds a new report object, so every caller that caches gets its own instance.
        Dim rpt As ListaTopSzallitok = New ListaTopSzallitok
        ' The report joins the same designer site as this component. If this component is not
        ' sited, Site stays Nothing.
        rpt.Site = Me.Site
        Return rpt
	End Function

	
	'''<summary>
	'''Uniquely identifies the Page Cache for each User when using a Report Page Cache
	'''</summary>
    Public Overridable Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.Shared.RequestContext) As String Implements CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey
        ' Nothing means no custom key. The request is never read, so the key never varies per
        ' user.
        Dim key As String = Nothing

        'The default key is usually sufficient.

		Return key
	End Function
End Class
