''' <summary>
''' Pairs a Crystal Reports document class with a component that supplies new instances of it to the
''' report engine's cache. The cache component builds each report through CreateReport and reports
''' fixed cache settings. The report class points the engine at an embedded .rpt resource and
''' exposes its sections by position. The only thing the two classes share is the Site copied onto
''' each report when it is created.
''' </summary>
<System.Drawing.ToolboxBitmapAttribute(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> _
Public Class CachedMagyar_VisszaigazolasSzolgaltatasok
	Inherits System.ComponentModel.Component
	Implements CrystalDecisions.ReportSource.ICachedReport
	''' <summary>
	''' Each call builds a new report object instead of reusing one. It copies this component's Site
	''' onto the report so that both sit in the same container or designer context; if no Site is
	''' set, Nothing is copied.
	''' </summary>
	Public Overridable Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument Implements CrystalDecisions.ReportSource.ICachedReport.CreateReport
        Dim report As Magyar_VisszaigazolasSzolgaltatasok
		report = New Magyar_VisszaigazolasSzolgaltatasok
		report.Site = Me.Site
		CreateReport = report
	End Function

	''' <summary>
	''' The request argument is never read, and Nothing is returned for every request, so this class
	''' supplies no request-specific cache key.
	''' </summary>
	Public Overridable Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.Shared.RequestContext) As String Implements CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey
		Dim key As String = Nothing
		GetCustomizedCacheKey = key
	End Function

	''' <summary>
	''' The getter returns True in every case and the empty setter drops its value, so assigning
	''' False does not turn caching off.
	''' </summary>
	Public Overridable Property IsCacheable() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.IsCacheable
		Get
			IsCacheable = True
		End Get
		Set(ByVal Value As Boolean)
		End Set
	End Property

    ''' <summary>
    ''' Fixed at False; any value assigned through the setter is discarded.
    ''' </summary>
    Public Overridable Property ShareDBLogonInfo() As Boolean Implements CrystalDecisions.ReportSource.ICachedReport.ShareDBLogonInfo
        Get
            Return False
        End Get
        Set(ByVal value As Boolean)

        End Set
    End Property

    ''' <summary>
    ''' Always returns the library's default timeout constant; assigned values are discarded.
    ''' </summary>
    Public Overridable Property CacheTimeOut() As System.TimeSpan Implements CrystalDecisions.ReportSource.ICachedReport.CacheTimeOut
        Get
            Return CrystalDecisions.ReportSource.CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set(ByVal Value As System.TimeSpan)

        End Set
    End Property
End Class

Public Class Magyar_VisszaigazolasSzolgaltatasok
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' The engine loads the layout from the embedded resource with this name, so the string has to
    ''' match the .rpt compiled into the assembly. Assignments are ignored.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            Return "Magyar_VisszaigazolasSzolgaltatasok.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property

#Region " Designer Generated Code "
    ''' <summary>
    ''' Each SectionN property returns whatever section sits at a fixed position in
    ''' ReportDefinition.Sections, and the digit in the name does not follow that position. For
    ''' example, Section6 below reads index 3, and Section4 reads index 4. Reordering sections in
    ''' the .rpt changes which section each property returns.
    ''' </summary>
    <System.ComponentModel.BrowsableAttribute(False), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(0)
        End Get
    End Property
    <System.ComponentModel.BrowsableAttribute(False), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section2() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(1)
        End Get
    End Property
    <System.ComponentModel.BrowsableAttribute(False), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section3() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(2)
        End Get
    End Property
    <System.ComponentModel.BrowsableAttribute(False), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section6() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(3)
        End Get
    End Property
    <System.ComponentModel.BrowsableAttribute(False), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section4() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(4)
        End Get
    End Property
    <System.ComponentModel.BrowsableAttribute(False), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section5() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(5)
        End Get
    End Property
#End Region
End Class
