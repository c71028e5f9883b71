' Defines a typed Crystal Reports document bound to the embedded layout named by ResourceName,
' plus a component that hands out new instances of it to a report cache.
' BiztositasAtlaszFakultativUtlemondasi exposes the layout's sections and parameter fields as
' properties that reach into the engine's collections by position, so they stay correct only while
' the .rpt keeps that order. CachedBiztositasAtlaszFakultativUtlemondasi implements ICachedReport.
' Its CreateReport builds a new report object on each call and passes on the component's Site. Its
' caching settings are fixed values whose setters ignore writes.
Option Strict Off
Option Explicit On

Imports System.ComponentModel

Public Class BiztositasAtlaszFakultativUtlemondasi
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Sub New()
        MyBase.New()
    End Sub

    Public Overrides Property ResourceName() As String
        Get
            ' The name must match the embedded .rpt resource. The empty setter keeps it fixed, so
            ' assignments from designers or callers are silently dropped.
            Return "BiztositasAtlaszFakultativUtlemondasi.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property
    ''' <summary>
    ''' Hidden from the property grid and from designer serialization, so the section can be reached
    ''' only from code. Every wrapper below does the same.
    ''' </summary>
    <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden), Browsable(False)> _
    Public ReadOnly Property Section1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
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
    Public ReadOnly Property Section11() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Returns index 4, not 11. The number in a property name does not follow the position,
            ' so Section11 sits between Section4 (index 3) and Section5 (index 5).
            Return Me.ReportDefinition.Sections(4)
        End Get
    End Property
    <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden), Browsable(False)> _
    Public ReadOnly Property Section5() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(5)
        End Get
    End Property
    <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden), Browsable(False)> _
    Public ReadOnly Property Parameter_Verzio() As CrystalDecisions.Shared.IParameterField
        Get
            ' Parameter wrappers read ParameterFields by position (0, 1, 2), so setting
            ' Parameter_Verzio changes whichever field is first in the loaded layout. Reordering
            ' parameters in the .rpt silently shifts all three.
            Return Me.DataDefinition.ParameterFields(0)
        End Get
    End Property
    <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden), Browsable(False)> _
    Public ReadOnly Property Parameter_UtasNevek() As CrystalDecisions.Shared.IParameterField
        Get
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

<Global.System.Drawing.ToolboxBitmapAttribute(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class CachedBiztositasAtlaszFakultativUtlemondasi
    Inherits System.ComponentModel.Component
    Implements CrystalDecisions.ReportSource.ICachedReport

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Overridable Property IsCacheable() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.IsCacheable
        Get
            ' Reads return True whatever value was assigned, because the setter below discards it.
            Return True
        End Get
        Set(ByVal Value As Boolean)
        End Set
    End Property

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Overridable Property ShareDBLogonInfo() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.ShareDBLogonInfo
        Get
            ' Fixed at False. As with the other settings here, writes are ignored.
            Return False
        End Get
        Set(ByVal Value As Boolean)
        End Set
    End Property

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
   Public Overridable Property CacheTimeOut() As System.TimeSpan Implements CrystalDecisions.ReportSource.ICachedReport.CacheTimeOut
        Get
            Return CrystalDecisions.ReportSource.CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set(ByVal Value As System.TimeSpan)
        End Set
    End Property

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Overridable Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument Implements CrystalDecisions.ReportSource.ICachedReport.CreateReport
        ' Each call returns a new instance rather than a shared one. Copying Site places it in the
        ' same container as this component.
        Dim rpt As BiztositasAtlaszFakultativUtlemondasi = New BiztositasAtlaszFakultativUtlemondasi
        rpt.Site = Me.Site
        Return rpt
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Overridable Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.Shared.RequestContext) As String Implements CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey
        ' Nothing is returned for every request and the request argument is never read, so no
        ' request-specific cache key is supplied.
        Dim key As String = Nothing

        Return key
    End Function

End Class
