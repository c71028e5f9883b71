' Hands out ListaPenztarforgalomSajat reports through ICachedReport, with fixed cache settings:
' cacheable, logon info not shared, and the default timeout. Setters accept a value but store
' nothing, so each getter always gives the same answer. CreateReport is the only member that makes
' anything new.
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
Public Class CachedListaPenztarforgalomSajat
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
   	''' Always False; the setter ignores assignments, so only an override can turn on sharing.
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
   	''' Builds a new ListaPenztarforgalomSajat each time and gives it this component's Site, so it
   	''' sits in the same container or designer as the wrapper.
   	''' </summary>
   	Public Overridable Function CreateReport() As ReportDocument Implements ICachedReport.CreateReport
        Dim rpt As ListaPenztarforgalomSajat
        rpt = New ListaPenztarforgalomSajat
      	rpt.Site = Me.Site
      	Return rpt
   	End Function
	
	Public Overridable Function GetCustomizedCacheKey(ByVal request As RequestContext) As String Implements ICachedReport.GetCustomizedCacheKey
     	' The request argument is not used, and the result is Nothing every time.
     	Dim key As String = nothing

     	Return key
  	End Function
End Class
