' Component that implements ICachedReport and produces ListaRepjegyArres reports. Its settings are
' fixed: cacheable, logon info not shared, and the default timeout from CachedReportConstants.
' Setters store nothing. CreateReport makes a new report instance each time, and
' GetCustomizedCacheKey never builds a key.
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
Public Class CachedListaRepjegyArres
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
   	''' Always False; assigning True is silently dropped.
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
   	''' Builds a new ListaRepjegyArres on each call and hands it this component's Site.
   	''' </summary>
   	Public Overridable Function CreateReport() As ReportDocument Implements ICachedReport.CreateReport
        Dim rpt As ListaRepjegyArres
        rpt = New ListaRepjegyArres
      	rpt.Site = Me.Site
      	Return rpt
   	End Function
	
	Public Overridable Function GetCustomizedCacheKey(ByVal request As RequestContext) As String Implements ICachedReport.GetCustomizedCacheKey
     	' The request is not read, and Nothing is returned.
     	Dim key As String = nothing

     	Return key
  	End Function
End Class
