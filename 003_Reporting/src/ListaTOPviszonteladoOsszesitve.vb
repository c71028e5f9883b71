' Wraps the Crystal Reports layout ListaTOPviszonteladoOsszesitve.rpt as a strongly typed report,
' together with a cache-aware component that creates it. ListaTOPviszonteladoOsszesitve reaches
' the layout's nine sections and four parameter fields by fixed position.
' CachedListaTOPviszonteladoOsszesitve implements ICachedReport: each CreateReport call returns a
' fresh report, and the remaining members pin caching on, with no shared logon, the default
' timeout and the default key. The positions used here must follow the order inside the .rpt file.
Option Strict Off
Option Explicit On

Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports System
Imports System.ComponentModel

''' <summary>
''' This adds only the layout name and positional accessors to ReportClass, which does the loading
''' and rendering.
''' </summary>
Public Class ListaTOPviszonteladoOsszesitve
    Inherits ReportClass

    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' The fixed .rpt name identifies which layout this class stands for. Assignments are
    ''' discarded, so the name cannot be changed at run time.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            Return "ListaTOPviszonteladoOsszesitve.rpt"
        End Get
        Set
            'do nothing
        End Set
    End Property

    ''' <summary>
    ''' These attributes hide each accessor from the property grid and keep the designer from
    ''' serializing it, since the accessors only read the loaded layout.
    ''' </summary>
    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section1() As Section
        Get
            Return Me.ReportDefinition.Sections(0)
        End Get
    End Property

    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section2() As Section
        Get
            Return Me.ReportDefinition.Sections(1)
        End Get
    End Property

    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section6() As Section
        Get
            ' Section names and positions differ: Section6 is position 2 and Section3 is position
            ' 5. Rely on the index in the getter.
            Return Me.ReportDefinition.Sections(2)
        End Get
    End Property

    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section7() As Section
        Get
            Return Me.ReportDefinition.Sections(3)
        End Get
    End Property

    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section8() As Section
        Get
            Return Me.ReportDefinition.Sections(4)
        End Get
    End Property

    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section3() As Section
        Get
            Return Me.ReportDefinition.Sections(5)
        End Get
    End Property

    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section9() As Section
        Get
            Return Me.ReportDefinition.Sections(6)
        End Get
    End Property

    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section4() As Section
        Get
            Return Me.ReportDefinition.Sections(7)
        End Get
    End Property

    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section5() As Section
        Get
            ' Position 8 is the highest used, so the layout must hold at least nine sections for
            ' all of these getters to resolve.
            Return Me.ReportDefinition.Sections(8)
        End Get
    End Property

    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_Verzio() As IParameterField
        Get
            ' Parameter fields are taken by position: Verzio 0, Cim 1, Feltetelek1 2, Feltetelek2
            ' 3. Moving a parameter in the .rpt shifts which field each property returns.
            Return Me.DataDefinition.ParameterFields(0)
        End Get
    End Property

    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_Cim() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(1)
        End Get
    End Property

    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_Feltetelek1() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(2)
        End Get
    End Property

    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_Feltetelek2() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(3)
        End Get
    End Property
End Class

''' <summary>
''' Being a Component lets this class be placed on a design surface and sited. Its toolbox icon is
''' report.bmp from the assembly holding ExportOptions.
''' </summary>
<ToolboxBitmapAttribute(GetType(ExportOptions), "report.bmp")>  _
Public Class CachedListaTOPviszonteladoOsszesitve
    Inherits Component
    Implements ICachedReport

    Public Sub New()
        MyBase.New
    End Sub

    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public Overridable Property IsCacheable() As Boolean Implements ICachedReport.IsCacheable
        Get
            ' Fixed at true; the empty setter means callers cannot switch caching off through this
            ' property.
            Return true
        End Get
        Set
        End Set
    End Property

    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public Overridable Property ShareDBLogonInfo() As Boolean Implements ICachedReport.ShareDBLogonInfo
        Get
            ' Fixed at false, so database logon info is not shared for this report, and the setter
            ' changes nothing.
            Return false
        End Get
        Set
        End Set
    End Property

    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public Overridable Property CacheTimeOut() As TimeSpan Implements ICachedReport.CacheTimeOut
        Get
            ' Falls back to the library's default cache lifetime, and no other value can be
            ' assigned.
            Return CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set
        End Set
    End Property

    ''' <summary>
    ''' A new ListaTOPviszonteladoOsszesitve is built on every call, so reuse depends on the calling
    ''' cache rather than on this method.
    ''' </summary>
    Public Overridable Function CreateReport() As ReportDocument Implements ICachedReport.CreateReport
        Dim rpt As ListaTOPviszonteladoOsszesitve = New ListaTOPviszonteladoOsszesitve

        ' The report takes over this component's Site, which is Nothing when the component has not
        ' been sited.
        rpt.Site = Site
        CreateReport = rpt
    End Function

    ''' <summary>
    ''' The request is ignored, so the key does not vary from one request to another.
    ''' </summary>
    Public Overridable Function GetCustomizedCacheKey(ByVal request As RequestContext) As String Implements ICachedReport.GetCustomizedCacheKey
        Dim key As String
        key = Nothing

        ' The default is to return a null which means the system will use the default
        ' caching mechanism.
        GetCustomizedCacheKey = key
    End Function
End Class
