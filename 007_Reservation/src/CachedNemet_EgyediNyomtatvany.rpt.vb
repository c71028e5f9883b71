' Lets the Crystal Reports cache create and manage Nemet_EgyediNyomtatvany report instances
' through ICachedReport. The cache reads the three settings, asks for a key, and calls
' CreateReport for a fresh instance; every setter discards its value.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports System
Imports System.ComponentModel


<ToolboxBitmapAttribute(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class CachedNemet_EgyediNyomtatvany
    Inherits Component
    Implements ICachedReport

    ''' <summary>
    ''' Caching stays on because the getter is fixed at True.
    ''' </summary>
    Public Overridable Property IsCacheable() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.IsCacheable
        Get
            Return True
        End Get
        Set(ByVal value As Boolean)
        End Set
    End Property

    Public Overridable Property ShareDBLogonInfo() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.ShareDBLogonInfo
        Get
            Return False
        End Get
        Set(ByVal value As Boolean)
        End Set
    End Property

    ''' <summary>
    ''' The timeout is the shared CachedReportConstants.DEFAULT_TIMEOUT, not a value set for this
    ''' report alone.
    ''' </summary>
    Public Overridable Property CacheTimeOut() As TimeSpan Implements CrystalDecisions.ReportSource.ICachedReport.CacheTimeOut
        Get
            Return CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set(ByVal value As TimeSpan)
        End Set
    End Property

    Public Overridable Function CreateReport() As ReportDocument Implements CrystalDecisions.ReportSource.ICachedReport.CreateReport
        Dim rpt As Nemet_EgyediNyomtatvany = New Nemet_EgyediNyomtatvany
        ' Copying Site places the new report in the same container as this component.
        rpt.Site = Site
        Return rpt
    End Function

    Public Overridable Function GetCustomizedCacheKey(ByVal request As RequestContext) As String Implements CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey
        ' Nothing means no custom key is supplied, and the request is not inspected.
        Dim key As String = Nothing
        Return key
    End Function
End Class
