' BiztositasNorrivikUtasok wraps the embedded BiztositasNorrivikUtasok.rpt and exposes six
' sections and four parameter fields by fixed position, in the same layout as the
' BiztositasEUBUtasok reports. CachedBiztositasNorrivikUtasok lets the Crystal report-source layer
' get new instances through ICachedReport, with IsCacheable true, ShareDBLogonInfo false and the
' library default timeout. None of these settings can be changed, because their setters are empty.
Imports System
Imports System.ComponentModel


''' <summary>
''' Properties are bound by position in the loaded .rpt. Reordering sections or parameters in the
''' report file remaps them with no change to this code.
''' </summary>
Public Class BiztositasNorrivikUtasok
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
    
    ''' <summary>
    ''' Writes are ignored, so this class cannot be pointed at another embedded report.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            Return "BiztositasNorrivikUtasok.rpt"
        End Get
        Set
            'Do nothing
        End Set
    End Property
    
    ''' <summary>
    ''' Hidden from the property grid and from designer serialization, so the designer never emits
    ''' code that touches this property.
    ''' </summary>
    <DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden), _
     BrowsableAttribute(false)> _
    Public ReadOnly Property Section1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(0)
        End Get
    End Property
    
    <DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden), _
     BrowsableAttribute(false)> _
    Public ReadOnly Property Section2() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(1)
        End Get
    End Property
    
    <BrowsableAttribute(false), _
     DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section6() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Section6 is at index 2 here as well, between Section2 and Section3. Index order,
            ' not name order, must match BiztositasNorrivikUtasok.rpt.
            Return Me.ReportDefinition.Sections(2)
        End Get
    End Property
    
    <BrowsableAttribute(false), _
     DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section3() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Follows Section6, so Section3 through Section5 sit at indexes 3 through 5.
            Return Me.ReportDefinition.Sections(3)
        End Get
    End Property
    
    <DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden), _
     BrowsableAttribute(false)> _
    Public ReadOnly Property Section4() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(4)
        End Get
    End Property
    
    <BrowsableAttribute(false), _
     DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section5() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Last of six sections (indexes 0 to 5). The .rpt must contain at least six.
            Return Me.ReportDefinition.Sections(5)
        End Get
    End Property
    
    <DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden), _
     BrowsableAttribute(false)> _
    Public ReadOnly Property Parameter_Verzio() As CrystalDecisions.Shared.IParameterField
        Get
            ' Read by position 0 to 3. BiztositasNorrivik exposes parameters ending in
            ' these same four names at indexes 1–4, 5–8 and 9–12, so a rename here should be
            ' checked against that class.
            Return Me.DataDefinition.ParameterFields(0)
        End Get
    End Property
    
    <BrowsableAttribute(false), _
     DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_Cim() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(1)
        End Get
    End Property
    
    <BrowsableAttribute(false), _
     DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_Feltetelek1() As CrystalDecisions.Shared.IParameterField
        Get
            ' Index 2, the third parameter in the .rpt's order.
            Return Me.DataDefinition.ParameterFields(2)
        End Get
    End Property
    
    <DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden), _
     BrowsableAttribute(false)> _
    Public ReadOnly Property Parameter_Feltetelek2() As CrystalDecisions.Shared.IParameterField
        Get
            ' Last parameter, at index 3.
            Return Me.DataDefinition.ParameterFields(3)
        End Get
    End Property
End Class

''' <summary>
''' Cache adapter for BiztositasNorrivikUtasok. Its toolbox icon comes from the report.bmp resource
''' in the assembly that defines ExportOptions.
''' </summary>
<ToolboxBitmapAttribute(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class CachedBiztositasNorrivikUtasok
    Inherits System.ComponentModel.Component
    Implements CrystalDecisions.ReportSource.ICachedReport
    
    ''' <summary>
    ''' True on every read. The setter drops the value.
    ''' </summary>
    Public Overridable Property IsCacheable() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.IsCacheable
        Get
            Return true
        End Get
        Set
        End Set
    End Property
    
    Public Overridable Property ShareDBLogonInfo() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.ShareDBLogonInfo
        Get
            Return false
        End Get
        Set
        End Set
    End Property
    
    ''' <summary>
    ''' The library's default timeout, not changeable through the empty setter.
    ''' </summary>
    Public Overridable Property CacheTimeOut() As System.TimeSpan Implements CrystalDecisions.ReportSource.ICachedReport.CacheTimeOut
        Get
            Return CrystalDecisions.ReportSource.CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set
        End Set
    End Property
    
    ''' <summary>
    ''' Each call creates a separate report instance.
    ''' </summary>
    Public Overridable Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument Implements CrystalDecisions.ReportSource.ICachedReport.CreateReport
        Dim rpt As BiztositasNorrivikUtasok = New BiztositasNorrivikUtasok
        ' Sharing Site places the report in this component's container, and leaves it Nothing if
        ' the component is unsited.
        rpt.Site = Me.Site
        Return rpt
    End Function
    
    ''' <summary>
    ''' The request is unused, so every request gets the same key result.
    ''' </summary>
    Public Overridable Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.Shared.RequestContext) As String Implements CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey
        Dim key As String = Nothing
        'The default cache Key is generated internally
        'when this function returns null or empty string.
        Return key
    End Function
End Class
