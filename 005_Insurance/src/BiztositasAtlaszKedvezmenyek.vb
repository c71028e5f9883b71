' Wraps the embedded layout BiztositasAtlaszKedvezmenyek.rpt in a typed Crystal Reports class and
' adds a cache component that creates instances of it on request. The report class gives code
' access to six sections and four parameter fields, each picked by its position in the engine's
' collections rather than by name. The cache component reports fixed settings through
' ICachedReport and ignores any attempt to change them. It builds a new report object on each
' CreateReport call and attaches its own Site.
Option Strict Off
Option Explicit On

Imports System.ComponentModel

Public Class BiztositasAtlaszKedvezmenyek
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Sub New()
        MyBase.New()
    End Sub

    Public Overrides Property ResourceName() As String
        Get
            ' The base class loads the layout from an embedded resource with this exact name.
            ' Writes through the setter are discarded, so the report is bound to this layout for
            ' its lifetime.
            Return "BiztositasAtlaszKedvezmenyek.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property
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
    Public ReadOnly Property Section6() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Section6 returns index 2, between Section2 and Section3. The digits in these names
            ' do not give positions, so if a section moves in the layout, its index here must be
            ' updated by hand.
            Return Me.ReportDefinition.Sections(2)
        End Get
    End Property
    <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden), Browsable(False)> _
    Public ReadOnly Property Section3() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(3)
        End Get
    End Property
    <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden), Browsable(False)> _
    Public ReadOnly Property Section4() As CrystalDecisions.CrystalReports.Engine.Section
        Get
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
            ' Indices 0 to 3 map in order to Verzio, Cim, Feltetelek1 and Feltetelek2. A parameter
            ' added to the .rpt before Cim would leave Parameter_Cim pointing at the new field.
            Return Me.DataDefinition.ParameterFields(0)
        End Get
    End Property
    <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden), Browsable(False)> _
    Public ReadOnly Property Parameter_Cim() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(1)
        End Get
    End Property
    <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden), Browsable(False)> _
    Public ReadOnly Property Parameter_Feltetelek1() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(2)
        End Get
    End Property
    <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden), Browsable(False)> _
    Public ReadOnly Property Parameter_Feltetelek2() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(3)
        End Get
    End Property
End Class

''' <summary>
''' The bitmap attribute only picks the toolbox icon, loaded from the assembly that holds
''' ExportOptions.
''' </summary>
<Global.System.Drawing.ToolboxBitmapAttribute(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class CachedBiztositasAtlaszKedvezmenyek
    Inherits System.ComponentModel.Component
    Implements CrystalDecisions.ReportSource.ICachedReport

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Overridable Property IsCacheable() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.IsCacheable
        Get
            ' Caching is reported as allowed on every read. Because the setter is empty, no caller
            ' can turn it off.
            Return True
        End Get
        Set(ByVal Value As Boolean)
        End Set
    End Property

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Overridable Property ShareDBLogonInfo() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.ShareDBLogonInfo
        Get
            ' False on every read, and assigned values are thrown away.
            Return False
        End Get
        Set(ByVal Value As Boolean)
        End Set
    End Property

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
   Public Overridable Property CacheTimeOut() As System.TimeSpan Implements CrystalDecisions.ReportSource.ICachedReport.CacheTimeOut
        Get
            ' No timeout is stored. Each read returns the library's DEFAULT_TIMEOUT.
            Return CrystalDecisions.ReportSource.CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set(ByVal Value As System.TimeSpan)
        End Set
    End Property

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Overridable Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument Implements CrystalDecisions.ReportSource.ICachedReport.CreateReport
        ' A separate report object is created on each call. Copying Site gives it the same
        ' container and services as this component.
        Dim rpt As BiztositasAtlaszKedvezmenyek = New BiztositasAtlaszKedvezmenyek
        rpt.Site = Me.Site
        Return rpt
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Overridable Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.Shared.RequestContext) As String Implements CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey
        ' Returns Nothing for every request without reading it, so all requests get the same
        ' answer.
        Dim key As String = Nothing

        Return key
    End Function

End Class
