' Wraps the ListaPenztarforgalom report as a component implementing ICachedReport, so a caller can
' read its cache settings and get new report instances from it. The three settings come only from
' their getters, and their setters throw away any value assigned to them. Every member is
' Overridable, so a subclass is the only way to change a setting.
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
Public Class CachedListaPenztarforgalom
   Inherits System.ComponentModel.Component
   Implements ICachedReport
   
   	''' <summary>
   	''' Always True: the empty setter means assigning False has no effect.
   	''' </summary>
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
   	
   	Public Overridable Property CacheTimeOut() As TimeSpan Implements ICachedReport.CacheTimeOut
      	Get
         	Return CachedReportConstants.DEFAULT_TIMEOUT
      	End Get
      	Set
      	End Set
   	End Property
   
   	''' <summary>
   	''' Each call builds a new ListaPenztarforgalom and passes it this component's Site, so the
   	''' report sits in the same container or designer as its wrapper.
   	''' </summary>
   	Public Overridable Function CreateReport() As ReportDocument Implements ICachedReport.CreateReport
        Dim rpt As ListaPenztarforgalom
        rpt = New ListaPenztarforgalom
      	rpt.Site = Me.Site
      	Return rpt
   	End Function
	
	Public Overridable Function GetCustomizedCacheKey(ByVal request As RequestContext) As String Implements ICachedReport.GetCustomizedCacheKey
     	' No key is built: Nothing is returned whatever the request holds.
     	Dim key As String = nothing

     	Return key
  	End Function
End Class
