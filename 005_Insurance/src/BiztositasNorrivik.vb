' BiztositasNorrivik binds to the embedded BiztositasNorrivik.rpt and exposes five sections and
' thirteen parameter fields, each returned from a fixed position in the loaded definition.
' Parameter 0 is its own Verzio field. Positions 1 to 12 form three groups of four, with name
' prefixes BiztositasNorrivikUtasokrpt, BiztositasNorrivikUtasokrpt___01 and
' BiztositasNorrivikUtasokrpt___02, each ending in Verzio, Cim, Feltetelek1 and Feltetelek2.
' CachedBiztositasNorrivik implements ICachedReport, so the Crystal report-source layer can create
' new BiztositasNorrivik instances and read fixed caching settings. The classes share nothing
' beyond the Site handed to each created report.
Imports System
Imports System.ComponentModel


''' <summary>
''' Unlike the report classes with six sections, the sections here are numbered in index order:
''' Section1 to Section5 at indexes 0 to 4, with no Section6.
''' </summary>
Public Class BiztositasNorrivik
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
    
    Public Overrides Property ResourceName() As String
        Get
            ' Resource name of the embedded report. Writes are ignored, so it always loads
            ' BiztositasNorrivik.rpt.
            Return "BiztositasNorrivik.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property
    
    ''' <summary>
    ''' Hidden from the property grid and left out of designer-generated code, like every section
    ''' and parameter property in this class.
    ''' </summary>
    <DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden), _
     BrowsableAttribute(false)> _
    Public ReadOnly Property Section1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(0)
        End Get
    End Property
    
    <BrowsableAttribute(false), _
     DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section2() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(1)
        End Get
    End Property
    
    <BrowsableAttribute(false), _
     DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section3() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(2)
        End Get
    End Property
    
    <BrowsableAttribute(false), _
     DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section4() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(3)
        End Get
    End Property
    
    <BrowsableAttribute(false), _
     DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section5() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 4 is the last section, so the .rpt must have at least five.
            Return Me.ReportDefinition.Sections(4)
        End Get
    End Property
    
    <DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden), _
     BrowsableAttribute(false)> _
    Public ReadOnly Property Parameter_Verzio() As CrystalDecisions.Shared.IParameterField
        Get
            ' This is the only parameter name without a group prefix. Every parameter after it
            ' belongs to a group of four.
            Return Me.DataDefinition.ParameterFields(0)
        End Get
    End Property
    
    <BrowsableAttribute(false), _
     DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_BiztositasNorrivikUtasokrpt_Verzio() As CrystalDecisions.Shared.IParameterField
        Get
            ' The first group starts at index 1. A member's position is 1 + 4 × group + offset,
            ' where offset 0 to 3 stands for Verzio, Cim, Feltetelek1 and Feltetelek2, and the
            ' prefix without a suffix is group 0. Example: ___01 Feltetelek1 is group 1, offset 2,
            ' so 1 + 4 + 2 = 7, which matches the index returned further down.
            Return Me.DataDefinition.ParameterFields(1)
        End Get
    End Property
    
    <BrowsableAttribute(false), _
     DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_BiztositasNorrivikUtasokrpt_Cim() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(2)
        End Get
    End Property
    
    <BrowsableAttribute(false), _
     DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_BiztositasNorrivikUtasokrpt_Feltetelek1() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(3)
        End Get
    End Property
    
    <BrowsableAttribute(false), _
     DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_BiztositasNorrivikUtasokrpt_Feltetelek2() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(4)
        End Get
    End Property
    
    <BrowsableAttribute(false), _
     DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_BiztositasNorrivikUtasokrpt___01_Verzio() As CrystalDecisions.Shared.IParameterField
        Get
            ' The second group (___01) begins at index 5, that is 1 + 4 × 1.
            Return Me.DataDefinition.ParameterFields(5)
        End Get
    End Property
    
    <BrowsableAttribute(false), _
     DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_BiztositasNorrivikUtasokrpt___01_Cim() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(6)
        End Get
    End Property
    
    <BrowsableAttribute(false), _
     DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_BiztositasNorrivikUtasokrpt___01_Feltetelek1() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(7)
        End Get
    End Property
    
    <BrowsableAttribute(false), _
     DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_BiztositasNorrivikUtasokrpt___01_Feltetelek2() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(8)
        End Get
    End Property
    
    <BrowsableAttribute(false), _
     DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_BiztositasNorrivikUtasokrpt___02_Verzio() As CrystalDecisions.Shared.IParameterField
        Get
            ' The third group (___02) begins at index 9, that is 1 + 4 × 2. Its Cim is at 1 + 8 +
            ' 1 = 10.
            Return Me.DataDefinition.ParameterFields(9)
        End Get
    End Property
    
    <BrowsableAttribute(false), _
     DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_BiztositasNorrivikUtasokrpt___02_Cim() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(10)
        End Get
    End Property
    
    <BrowsableAttribute(false), _
     DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_BiztositasNorrivikUtasokrpt___02_Feltetelek1() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(11)
        End Get
    End Property
    
    <BrowsableAttribute(false), _
     DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_BiztositasNorrivikUtasokrpt___02_Feltetelek2() As CrystalDecisions.Shared.IParameterField
        Get
            ' Index 12 is the last of thirteen parameter fields. If a parameter is inserted
            ' earlier in the .rpt, every later index shifts and these names return a different
            ' field than their name suggests.
            Return Me.DataDefinition.ParameterFields(12)
        End Get
    End Property
End Class

''' <summary>
''' Cache adapter for BiztositasNorrivik, with the same fixed settings as the other cached classes.
''' Its toolbox icon is the report.bmp resource from the assembly that defines ExportOptions.
''' </summary>
<ToolboxBitmapAttribute(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class CachedBiztositasNorrivik
    Inherits System.ComponentModel.Component
    Implements CrystalDecisions.ReportSource.ICachedReport
    
    ''' <summary>
    ''' Reads true every time, and writes are dropped.
    ''' </summary>
    Public Overridable Property IsCacheable() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.IsCacheable
        Get
            Return true
        End Get
        Set
        End Set
    End Property
    
    ''' <summary>
    ''' Reads false every time, and writes are dropped.
    ''' </summary>
    Public Overridable Property ShareDBLogonInfo() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.ShareDBLogonInfo
        Get
            Return false
        End Get
        Set
        End Set
    End Property
    
    ''' <summary>
    ''' Library default timeout. The empty setter keeps it from being changed.
    ''' </summary>
    Public Overridable Property CacheTimeOut() As System.TimeSpan Implements CrystalDecisions.ReportSource.ICachedReport.CacheTimeOut
        Get
            Return CrystalDecisions.ReportSource.CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set
        End Set
    End Property
    
    ''' <summary>
    ''' Returns a new BiztositasNorrivik on each call, never a shared one.
    ''' </summary>
    Public Overridable Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument Implements CrystalDecisions.ReportSource.ICachedReport.CreateReport
        Dim rpt As BiztositasNorrivik = New BiztositasNorrivik
        ' The created report takes this component's Site, so it resolves container services the
        ' same way.
        rpt.Site = Me.Site
        Return rpt
    End Function
    
    ''' <summary>
    ''' The request is not consulted, so the key does not vary with it here.
    ''' </summary>
    Public Overridable Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.Shared.RequestContext) As String Implements CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey
        Dim key As String = Nothing
        'The default cache Key is generated internally
        'when this function returns null or empty string.
        Return key
    End Function
End Class
