' Wraps the Crystal Reports layout ListaTOPviszontelado.rpt as a strongly typed report, and adds a
' component that builds it on demand for the report cache. ListaTOPviszontelado exposes the
' layout's eleven sections and four parameter fields by fixed position, so callers can set
' parameters and reach sections without looking them up by name. CachedListaTOPviszontelado
' implements ICachedReport: CreateReport makes a fresh ListaTOPviszontelado on each call, and its
' fixed properties keep the report cacheable under the default timeout and default key. Every
' index here has to match the order of sections and parameters inside the .rpt file.
Option Strict Off
Option Explicit On

Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports System
Imports System.ComponentModel

''' <summary>
''' ReportClass does the loading and rendering, and this subclass only adds the layout name and the
''' positional accessors.
''' </summary>
Public Class ListaTOPviszontelado
    Inherits ReportClass

    ''' <summary>
    ''' The constructor adds no setup of its own, so a new instance depends only on ReportClass and
    ''' on ResourceName.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' Returns a fixed .rpt name that identifies the layout. The setter discards any value, so
    ''' assigning ResourceName cannot point this class at a different layout.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            Return "ListaTOPviszontelado.rpt"
        End Get
        Set
            'do nothing
        End Set
    End Property

    ''' <summary>
    ''' Browsable(false) hides each accessor from the property grid, and
    ''' DesignerSerializationVisibility.Hidden stops the designer from writing it into generated
    ''' code, because these accessors only read from the loaded layout.
    ''' </summary>
    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section1() As Section
        Get
            ' Sections are fetched by zero-based position, not by name, so Section1 is position 0.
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
            ' Property numbers do not match indexes: Section6 reads position 2, Section12 reads 5
            ' and Section3 reads 6. Find a section by the index in its getter, not by its property
            ' name.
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
    Public ReadOnly Property Section12() As Section
        Get
            Return Me.ReportDefinition.Sections(5)
        End Get
    End Property

    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section3() As Section
        Get
            Return Me.ReportDefinition.Sections(6)
        End Get
    End Property

    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section13() As Section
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
            ' Position 10 is the highest used, so the loaded layout needs at least eleven sections
            ' for every getter here to have a target.
            Return Me.ReportDefinition.Sections(10)
        End Get
    End Property

    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_Verzio() As IParameterField
        Get
            ' Parameters are positional too: Verzio is field 0, Cim is 1, Feltetelek1 is 2 and
            ' Feltetelek2 is 3. Reordering the parameters in the .rpt would make these properties
            ' return different fields without any error here.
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
''' ToolboxBitmap takes the icon named report.bmp from the assembly that holds ExportOptions.
''' Inheriting Component lets the class sit on a design surface and receive a Site.
''' </summary>
<ToolboxBitmapAttribute(GetType(ExportOptions), "report.bmp")>  _
Public Class CachedListaTOPviszontelado
    Inherits Component
    Implements ICachedReport

    Public Sub New()
        MyBase.New
    End Sub

    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public Overridable Property IsCacheable() As Boolean Implements ICachedReport.IsCacheable
        Get
            ' Always true, and the setter ignores assignments, so the report stays cacheable
            ' whatever a caller sets.
            Return true
        End Get
        Set
        End Set
    End Property

    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public Overridable Property ShareDBLogonInfo() As Boolean Implements ICachedReport.ShareDBLogonInfo
        Get
            ' Always false with an empty setter, so the cache is told not to share database logon
            ' info for this report.
            Return false
        End Get
        Set
        End Set
    End Property

    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public Overridable Property CacheTimeOut() As TimeSpan Implements ICachedReport.CacheTimeOut
        Get
            ' Uses the library's default cache lifetime. Because the setter is empty, a custom
            ' timeout cannot be set through this property.
            Return CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set
        End Set
    End Property

    ''' <summary>
    ''' Each call builds a new ListaTOPviszontelado; any reuse comes from the cache that calls this
    ''' method, not from here.
    ''' </summary>
    Public Overridable Function CreateReport() As ReportDocument Implements ICachedReport.CreateReport
        Dim rpt As ListaTOPviszontelado = New ListaTOPviszontelado

        ' Passes this component's Site on to the report so both share the same container. When the
        ' component is not sited, this copies Nothing.
        rpt.Site = Site
        CreateReport = rpt
    End Function

    ''' <summary>
    ''' The request argument is never read, so every request gets the same result.
    ''' </summary>
    Public Overridable Function GetCustomizedCacheKey(ByVal request As RequestContext) As String Implements ICachedReport.GetCustomizedCacheKey
        Dim key As String
        key = Nothing

        ' The default is to return a null which means the system will use the default
        ' caching mechanism.
        GetCustomizedCacheKey = key
    End Function
End Class
