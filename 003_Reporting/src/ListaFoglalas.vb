' Ties ListaFoglalas.rpt to a typed report class and a cache component. The report class maps
' eleven sections and four parameters of the loaded definition by position. Its parameter order
' differs from the sibling reports: Cim sits last instead of second. Code that sets parameters by
' index must therefore not be shared blindly between these reports. The cache component fixes the
' cache settings and hands out a new report, sited like itself, on each CreateReport call.
Imports System.ComponentModel
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared

Public Class ListaFoglalas
	Inherits ReportClass

	''' <summary>
	''' The setter is a no-op, so this resource name always decides which definition is loaded.
	''' </summary>
	Public Overrides Property ResourceName() As String
		Get
			Return "ListaFoglalas.rpt"
		End Get
		Set(ByVal value As String)
			' Do nothing
		End Set
	End Property

	Public Sub New()
	End Sub

	''' <summary>
	''' Lookups go by position in ReportDefinition.Sections, not by name: Section6 is index 2,
	''' Section12 is 5, Section3 is 6 and Section9 is 8. Hidden from the property grid and designer
	''' serialization because they only reflect the loaded definition.
	''' </summary>
	<Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
	Public ReadOnly Property Section1() As Section
		Get
			Return ReportDefinition.Sections(0)
		End Get
	End Property

	<Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
	Public ReadOnly Property Section2() As Section
		Get
			Return ReportDefinition.Sections(1)
		End Get
	End Property

	<Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
	Public ReadOnly Property Section6() As Section
		Get
			Return ReportDefinition.Sections(2)
		End Get
	End Property

	<Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
	Public ReadOnly Property Section7() As Section
		Get
			Return ReportDefinition.Sections(3)
		End Get
	End Property

	<Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
	Public ReadOnly Property Section8() As Section
		Get
			Return ReportDefinition.Sections(4)
		End Get
	End Property

	<Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
	Public ReadOnly Property Section12() As Section
		Get
			Return ReportDefinition.Sections(5)
		End Get
	End Property

	<Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
	Public ReadOnly Property Section3() As Section
		Get
			Return ReportDefinition.Sections(6)
		End Get
	End Property

	<Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
	Public ReadOnly Property Section13() As Section
		Get
			Return ReportDefinition.Sections(7)
		End Get
	End Property

	<Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
	Public ReadOnly Property Section9() As Section
		Get
			Return ReportDefinition.Sections(8)
		End Get
	End Property

	<Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
	Public ReadOnly Property Section4() As Section
		Get
			Return ReportDefinition.Sections(9)
		End Get
	End Property

	''' <summary>
	''' Index 10 is the eleventh and highest position used, so fewer sections in the .rpt make this
	''' getter throw.
	''' </summary>
	<Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
	Public ReadOnly Property Section5() As Section
		Get
			Return ReportDefinition.Sections(10)
		End Get
	End Property

	<Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
	Public ReadOnly Property Parameter_Verzio() As IParameterField
		Get
			Return DataDefinition.ParameterFields(0)
		End Get
	End Property

	''' <summary>
	''' Here the second prompt is Feltetelek1 at position 1, and Feltetelek2 follows at 2.
	''' </summary>
	<Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
	Public ReadOnly Property Parameter_Feltetelek1() As IParameterField
		Get
			Return DataDefinition.ParameterFields(1)
		End Get
	End Property

	<Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
	Public ReadOnly Property Parameter_Feltetelek2() As IParameterField
		Get
			Return DataDefinition.ParameterFields(2)
		End Get
	End Property

	''' <summary>
	''' Cim is position 3 in this report, while the other reports in this set keep it at 1.
	''' </summary>
	<Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
	Public ReadOnly Property Parameter_Cim() As IParameterField
		Get
			Return DataDefinition.ParameterFields(3)
		End Get
	End Property

End Class

''' <summary>
''' Cache descriptor whose ICachedReport answers are all constants; every setter ignores its value.
''' </summary>
<System.Drawing.ToolboxBitmap(GetType(ExportOptions), "report.bmp")> _
Public Class CachedListaFoglalas
	Inherits Component
	Implements ICachedReport

	Public Sub New()
		MyBase.New()
	End Sub

	Public Overridable Property IsCacheable() As Boolean Implements ICachedReport.IsCacheable
		Get
			Return True
		End Get
		Set(ByVal Value As Boolean)
		End Set
	End Property

	Public Overridable Property ShareDBLogonInfo() As Boolean Implements ICachedReport.ShareDBLogonInfo
		Get
			Return False
		End Get
		Set(ByVal Value As Boolean)
		End Set
	End Property

	Public Overridable Property CacheTimeOut() As System.TimeSpan Implements ICachedReport.CacheTimeOut
		Get
			Return CachedReportConstants.DEFAULT_TIMEOUT
		End Get
		Set(ByVal Value As System.TimeSpan)
		End Set
	End Property

	''' <summary>
	''' Builds a separate report for each call and copies this component's Site so both share a
	''' container.
	''' </summary>
	Public Overridable Function CreateReport() As ReportDocument Implements ICachedReport.CreateReport
		Dim rpt As ListaFoglalas = New ListaFoglalas()
		rpt.Site = Me.Site
		Return rpt
	End Function

	''' <summary>
	''' The request is not consulted, and Nothing is returned in every case.
	''' </summary>
	Public Overridable Function GetCustomizedCacheKey(ByVal request As RequestContext) As String Implements ICachedReport.GetCustomizedCacheKey
		Dim key As String = Nothing
		Return key
	End Function
End Class
