' Binds a typed Crystal Reports class to the embedded layout BiztositasAtlaszRepulojegy.rpt and
' supplies an ICachedReport component that creates it. The report class reads five sections and
' three parameter fields out of the engine's definition by index, so the layout's stored order
' decides what each property returns. The cache component returns constant settings and drops
' assigned values. It gives every report it creates the component's own Site.
Option Strict Off
Option Explicit On

Imports System.ComponentModel

Public Class BiztositasAtlaszRepulojegy
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Sub New()
        MyBase.New()
    End Sub

    Public Overrides Property ResourceName() As String
        Get
            ' The layout is looked up as an embedded resource under this name. Assignments are
            ' ignored, so it cannot be swapped at runtime.
            Return "BiztositasAtlaszRepulojegy.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property

    <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden), Browsable(False)> _
    Public ReadOnly Property Section1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Here SectionN maps to Sections(N - 1): Section1 is index 0 and Section5 is index 4,
            ' giving five section wrappers.
            Return Me.ReportDefinition.Sections(0)
        End Get
    End Property

    <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden), Browsable(False)> _
    Public ReadOnly Property Section2() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(1)
        End Get
    End Property

    <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden), Browsable(False)> _
    Public ReadOnly Property Section3() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(2)
        End Get
    End Property

    <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden), Browsable(False)> _
    Public ReadOnly Property Section4() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(3)
        End Get
    End Property

    <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden), Browsable(False)> _
    Public ReadOnly Property Section5() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(4)
        End Get
    End Property

    <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden), Browsable(False)> _
    Public ReadOnly Property Parameter_Verzio() As CrystalDecisions.Shared.IParameterField
        Get
            ' Parameter fields are taken by position: Verzio at 0, UtasNevek at 1 and
            ' UtasSzuletesiDatumok at 2. This is the same order as in the
            ' BiztositasAtlaszFakultativUtlemondasi report.
            Return Me.DataDefinition.ParameterFields(0)
        End Get
    End Property

    <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden), Browsable(False)> _
    Public ReadOnly Property Parameter_UtasNevek() As CrystalDecisions.Shared.IParameterField
        Get
            ' No wrapper checks the field's name, so index 1 must stay in step with the layout's
            ' parameter order.
            Return Me.DataDefinition.ParameterFields(1)
        End Get
    End Property

    <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden), Browsable(False)> _
    Public ReadOnly Property Parameter_UtasSzuletesiDatumok() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(2)
        End Get
    End Property

End Class

''' <summary>
''' Icon used only by designer toolboxes.
''' </summary>
<Global.System.Drawing.ToolboxBitmapAttribute(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class CachedBiztositasAtlaszRepulojegy
    Inherits System.ComponentModel.Component
    Implements CrystalDecisions.ReportSource.ICachedReport

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Overridable Property IsCacheable() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.IsCacheable
        Get
            ' True on each read, and the setter is empty.
            Return True
        End Get
        Set(ByVal Value As Boolean)
        End Set
    End Property

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Overridable Property ShareDBLogonInfo() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.ShareDBLogonInfo
        Get
            ' Database logon information is reported as not shared, and the setter cannot change
            ' that.
            Return False
        End Get
        Set(ByVal Value As Boolean)
        End Set
    End Property

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Overridable Property CacheTimeOut() As System.TimeSpan Implements CrystalDecisions.ReportSource.ICachedReport.CacheTimeOut
        Get
            ' Reads the library's DEFAULT_TIMEOUT on each access instead of keeping a value.
            Return CrystalDecisions.ReportSource.CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set(ByVal Value As System.TimeSpan)
        End Set
    End Property

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Overridable Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument Implements CrystalDecisions.ReportSource.ICachedReport.CreateReport
        ' Each call yields a distinct report instance. Setting Site before returning lets the
        ' report get services from the same container as this component.
        Dim rpt As BiztositasAtlaszRepulojegy = New BiztositasAtlaszRepulojegy
        rpt.Site = Me.Site
        Return rpt
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Overridable Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.Shared.RequestContext) As String Implements CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey
        ' No custom cache key is produced. Nothing comes back for any request.
        Dim key As String = Nothing

        Return key
    End Function

End Class
