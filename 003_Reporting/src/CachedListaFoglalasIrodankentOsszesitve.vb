' Describes one report to the Crystal Reports cache as a designer component. It always declares
' the report cacheable under the shared default timeout and declines shared database logon
' details. Each CreateReport call builds a fresh ListaFoglalasIrodankentOsszesitve tied to the
' component's Site, and the cache key gets nothing from the request.
Imports System.ComponentModel
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared

<System.Drawing.ToolboxBitmap(GetType(ExportOptions), "report.bmp")> _
Public Class CachedListaFoglalasIrodankentOsszesitve
	Inherits Component
	Implements ICachedReport

	Public Sub New()
		MyBase.New()
	End Sub

	''' <summary>
	''' Every setter in this class throws its value away, so the fixed answers from these getters
	''' cannot be changed at run time.
	''' </summary>
	Public Overridable Property IsCacheable() As Boolean Implements ICachedReport.IsCacheable
		Get
			Return True
		End Get
		Set(ByVal Value As Boolean)
		End Set
	End Property

	Public Overridable Property ShareDBLogonInfo() As Boolean Implements ICachedReport.ShareDBLogonInfo
		Get
			Return False
		End Get
		Set(ByVal Value As Boolean)
		End Set
	End Property

	Public Overridable Property CacheTimeOut() As System.TimeSpan Implements ICachedReport.CacheTimeOut
		Get
			Return CachedReportConstants.DEFAULT_TIMEOUT
		End Get
		Set(ByVal Value As System.TimeSpan)
		End Set
	End Property

	Public Overridable Function CreateReport() As ReportDocument Implements ICachedReport.CreateReport
		Dim rpt As ListaFoglalasIrodankentOsszesitve = New ListaFoglalasIrodankentOsszesitve()
		rpt.Site = Me.Site
		Return rpt
	End Function

	Public Overridable Function GetCustomizedCacheKey(ByVal request As RequestContext) As String Implements ICachedReport.GetCustomizedCacheKey
		Dim key As String = Nothing
		Return key
	End Function
End Class
