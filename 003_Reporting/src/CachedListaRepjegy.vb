' Serves the ListaRepjegy report through ICachedReport. The cache settings are fixed by their
' getters: cacheable, logon info not shared, and the common default timeout. The setters do
' nothing, so a subclass override is the only way to change these answers. Each CreateReport call
' gives a new report that takes on this component's Site.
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
Public Class CachedListaRepjegy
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
   	''' Shared default from CachedReportConstants, not a value chosen for this report.
   	''' </summary>
   	Public Overridable Property CacheTimeOut() As TimeSpan Implements ICachedReport.CacheTimeOut
      	Get
         	Return CachedReportConstants.DEFAULT_TIMEOUT
      	End Get
      	Set
      	End Set
   	End Property
   
   	''' <summary>
   	''' A new ListaRepjegy per call, with the wrapper's Site passed on so it joins the same
   	''' container.
   	''' </summary>
   	Public Overridable Function CreateReport() As ReportDocument Implements ICachedReport.CreateReport
        Dim rpt As ListaRepjegy
        rpt = New ListaRepjegy
      	rpt.Site = Me.Site
      	Return rpt
   	End Function
	
	Public Overridable Function GetCustomizedCacheKey(ByVal request As RequestContext) As String Implements ICachedReport.GetCustomizedCacheKey
     	' No custom key; Nothing is returned for every request.
     	Dim key As String = nothing

     	Return key
  	End Function
End Class
