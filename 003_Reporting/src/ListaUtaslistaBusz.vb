' Wraps the Crystal Reports layout ListaUtaslistaBusz.rpt as a strongly typed report, and adds a
' component that creates it for the report cache. ListaUtaslistaBusz exposes the layout's eleven
' sections and four parameter fields by fixed position, so callers set parameters and reach
' sections without name lookups. CachedListaUtaslistaBusz implements ICachedReport: CreateReport
' hands back a fresh ListaUtaslistaBusz each time, while its other members hold caching on, with
' no shared logon, the default timeout and the default key. All positions must agree with the
' order inside the .rpt file.
Option Strict Off
Option Explicit On

Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports System
Imports System.ComponentModel

''' <summary>
''' ReportClass does the loading and rendering; this subclass only contributes the layout name and
''' positional accessors.
''' </summary>
Public Class ListaUtaslistaBusz
    Inherits ReportClass

    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' Returns the fixed .rpt name for this layout. The setter discards assignments, so the class
    ''' cannot be redirected to another layout.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            Return "ListaUtaslistaBusz.rpt"
        End Get
        Set
            'do nothing
        End Set
    End Property

    ''' <summary>
    ''' Browsable(false) hides each accessor from the property grid, and
    ''' DesignerSerializationVisibility.Hidden keeps it out of designer-generated code.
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
            ' Indexes do not follow the property numbers: Section6 reads position 2, and the
            ' higher-numbered Section10 and Section11 read positions 5 and 7.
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
    Public ReadOnly Property Section10() As Section
        Get
            Return Me.ReportDefinition.Sections(5)
        End Get
    End Property

    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section3() As Section
        Get
            ' Section3 sits at position 6, after Section10, so check the getter's index before
            ' assuming an order from the names.
            Return Me.ReportDefinition.Sections(6)
        End Get
    End Property

    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section11() As Section
        Get
            Return Me.ReportDefinition.Sections(7)
        End Get
    End Property

    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section9() As Section
        Get
            Return Me.ReportDefinition.Sections(8)
        End Get
    End Property

    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section4() As Section
        Get
            Return Me.ReportDefinition.Sections(9)
        End Get
    End Property

    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section5() As Section
        Get
            ' Position 10 is the highest index read, so the loaded layout must have at least
            ' eleven sections for every getter to find one.
            Return Me.ReportDefinition.Sections(10)
        End Get
    End Property

    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_Verzio() As IParameterField
        Get
            ' Parameter fields are read by position: Verzio 0, Cim 1, Feltetelek1 2, Feltetelek2
            ' 3. Reordering them in the .rpt would make these properties return other fields with
            ' no error here.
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
''' As a Component, this class can be dropped on a design surface and given a Site. The toolbox icon
''' is report.bmp from the assembly that holds ExportOptions.
''' </summary>
<ToolboxBitmapAttribute(GetType(ExportOptions), "report.bmp")>  _
Public Class CachedListaUtaslistaBusz
    Inherits Component
    Implements ICachedReport

    Public Sub New()
        MyBase.New
    End Sub

    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public Overridable Property IsCacheable() As Boolean Implements ICachedReport.IsCacheable
        Get
            ' Fixed at true; because the setter is empty, assigning false has no effect.
            Return true
        End Get
        Set
        End Set
    End Property

    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public Overridable Property ShareDBLogonInfo() As Boolean Implements ICachedReport.ShareDBLogonInfo
        Get
            ' Fixed at false, so the cache does not share database logon info for this report, and
            ' assignments are ignored.
            Return false
        End Get
        Set
        End Set
    End Property

    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public Overridable Property CacheTimeOut() As TimeSpan Implements ICachedReport.CacheTimeOut
        Get
            ' Returns the library's default cache lifetime. A different timeout cannot be set
            ' through this property.
            Return CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set
        End Set
    End Property

    ''' <summary>
    ''' Builds a new ListaUtaslistaBusz on each call; reuse is left to the cache that invokes this
    ''' method.
    ''' </summary>
    Public Overridable Function CreateReport() As ReportDocument Implements ICachedReport.CreateReport
        Dim rpt As ListaUtaslistaBusz = New ListaUtaslistaBusz

        ' Gives the report the same Site as this component, or Nothing when the component is not
        ' sited.
        rpt.Site = Site
        CreateReport = rpt
    End Function

    ''' <summary>
    ''' The request parameter is never read, so the outcome is identical for every request.
    ''' </summary>
    Public Overridable Function GetCustomizedCacheKey(ByVal request As RequestContext) As String Implements ICachedReport.GetCustomizedCacheKey
        Dim key As String
        key = Nothing

        ' The default is to return a null which means the system will use the default
        ' caching mechanism.
        GetCustomizedCacheKey = key
    End Function
End Class
