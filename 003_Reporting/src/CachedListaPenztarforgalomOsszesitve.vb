' Component that implements ICachedReport for the ListaPenztarforgalomOsszesitve report. It gives
' fixed cache settings (cacheable, no shared logon info, CachedReportConstants.DEFAULT_TIMEOUT)
' and a factory for new report instances. The setters are empty, so assignments are dropped, and
' only an override can change a value.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Drawing
Imports System.Drawing.Printing

Imports CrystalDecisions
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.CrystalReports
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

<ToolboxBitmap(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class CachedListaPenztarforgalomOsszesitve
   Inherits System.ComponentModel.Component
   Implements ICachedReport
   
   	Public Overridable Property IsCacheable() As Boolean Implements ICachedReport.IsCacheable
      	Get
         	Return true
      	End Get
      	Set
      	End Set
   	End Property
   	
   	Public Overridable Property ShareDBLogonInfo() As Boolean Implements ICachedReport.ShareDBLogonInfo
      	Get
         	Return false
      	End Get
      	Set
      	End Set
   	End Property
   	
   	''' <summary>
   	''' Timeout comes from the shared constant, so changing CachedReportConstants.DEFAULT_TIMEOUT
   	''' changes it here and in the other wrappers that read it.
   	''' </summary>
   	Public Overridable Property CacheTimeOut() As TimeSpan Implements ICachedReport.CacheTimeOut
      	Get
         	Return CachedReportConstants.DEFAULT_TIMEOUT
      	End Get
      	Set
      	End Set
   	End Property
   
   	''' <summary>
   	''' A new report object on every call; the component's Site is copied across so the report
   	''' belongs to the same container.
   	''' </summary>
   	Public Overridable Function CreateReport() As ReportDocument Implements ICachedReport.CreateReport
        Dim rpt As ListaPenztarforgalomOsszesitve
        rpt = New ListaPenztarforgalomOsszesitve
      	rpt.Site = Me.Site
      	Return rpt
   	End Function
	
	Public Overridable Function GetCustomizedCacheKey(ByVal request As RequestContext) As String Implements ICachedReport.GetCustomizedCacheKey
     	' Always Nothing, because the request is never read.
     	Dim key As String = nothing

     	Return key
  	End Function
End Class
