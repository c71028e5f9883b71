' ICachedReport component for the ListaPenzugyiElszamolasokSzallitora report. Its properties
' return fixed answers (cacheable, no shared DB logon info, default timeout), and their setters
' drop any value assigned. CreateReport makes a new report instance on each call, and
' GetCustomizedCacheKey gives no custom key.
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
Public Class CachedListaPenzugyiElszamolasokSzallitora
   Inherits System.ComponentModel.Component
   Implements ICachedReport
   
   	Public Overridable Property IsCacheable() As Boolean Implements ICachedReport.IsCacheable
      	Get
         	Return true
      	End Get
      	Set
      	End Set
   	End Property
   	
   	''' <summary>
   	''' False for every instance; the empty setter means the value cannot be switched at run time.
   	''' </summary>
   	Public Overridable Property ShareDBLogonInfo() As Boolean Implements ICachedReport.ShareDBLogonInfo
      	Get
         	Return false
      	End Get
      	Set
      	End Set
   	End Property
   	
   	Public Overridable Property CacheTimeOut() As TimeSpan Implements ICachedReport.CacheTimeOut
      	Get
         	Return CachedReportConstants.DEFAULT_TIMEOUT
      	End Get
      	Set
      	End Set
   	End Property
   
   	''' <summary>
   	''' Returns a new report, not a shared one, and copies the component's Site so the report
   	''' belongs to the same container.
   	''' </summary>
   	Public Overridable Function CreateReport() As ReportDocument Implements ICachedReport.CreateReport
        Dim rpt As ListaPenzugyiElszamolasokSzallitora
        rpt = New ListaPenzugyiElszamolasokSzallitora
      	rpt.Site = Me.Site
      	Return rpt
   	End Function
	
	Public Overridable Function GetCustomizedCacheKey(ByVal request As RequestContext) As String Implements ICachedReport.GetCustomizedCacheKey
     	' Nothing is returned whatever the request contains.
     	Dim key As String = nothing

     	Return key
  	End Function
End Class
