' Ties ListaFelhasznaloJogosultsag.rpt to a typed report class and a matching cache component. The
' report class exposes eight sections and four parameters of the loaded definition through index
' lookups. Those lookups only stay valid while the .rpt keeps its current layout order. The cache
' component reports fixed cache settings and creates a new report, sited like itself, whenever the
' cache asks for one.
Imports System.ComponentModel
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared

Public Class ListaFelhasznaloJogosultsag
	Inherits ReportClass

	''' <summary>
	''' Assignments are dropped, so the definition is always loaded from this resource name.
	''' </summary>
	Public Overrides Property ResourceName() As String
		Get
			Return "ListaFelhasznaloJogosultsag.rpt"
		End Get
		Set(ByVal value As String)
			' Do nothing
		End Set
	End Property

	''' <summary>
	''' Empty body; the implicit base ReportClass constructor does all the setup.
	''' </summary>
	Public Sub New()
	End Sub

	''' <summary>
	''' Names and positions differ: Section6 maps to index 2, Section8 to 4 and Section3 to 5, with
	''' Section5 at index 7 as the last. Hiding them from the designer stops serialization of what
	''' are only views onto the loaded definition.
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
	Public ReadOnly Property Section3() As Section
		Get
			Return ReportDefinition.Sections(5)
		End Get
	End Property

	<Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
	Public ReadOnly Property Section4() As Section
		Get
			Return ReportDefinition.Sections(6)
		End Get
	End Property

	<Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
	Public ReadOnly Property Section5() As Section
		Get
			Return ReportDefinition.Sections(7)
		End Get
	End Property

	''' <summary>
	''' Parameter order in this definition is Verzio, Cim, Feltetelek1, Feltetelek2 at positions 0
	''' to 3. If the .rpt reorders its prompts, values set through these names land on other
	''' parameters.
	''' </summary>
	<Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
	Public ReadOnly Property Parameter_Verzio() As IParameterField
		Get
			Return DataDefinition.ParameterFields(0)
		End Get
	End Property

	<Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
	Public ReadOnly Property Parameter_Cim() As IParameterField
		Get
			Return DataDefinition.ParameterFields(1)
		End Get
	End Property

	<Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
	Public ReadOnly Property Parameter_Feltetelek1() As IParameterField
		Get
			Return DataDefinition.ParameterFields(2)
		End Get
	End Property

	<Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
	Public ReadOnly Property Parameter_Feltetelek2() As IParameterField
		Get
			Return DataDefinition.ParameterFields(3)
		End Get
	End Property

End Class

''' <summary>
''' ICachedReport wrapper whose setters all discard their input, keeping cacheable True, shared
''' logon False and the default timeout.
''' </summary>
<System.Drawing.ToolboxBitmap(GetType(ExportOptions), "report.bmp")> _
Public Class CachedListaFelhasznaloJogosultsag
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
	''' A fresh instance per call, given this component's Site so it belongs to the same container.
	''' </summary>
	Public Overridable Function CreateReport() As ReportDocument Implements ICachedReport.CreateReport
		Dim rpt As ListaFelhasznaloJogosultsag = New ListaFelhasznaloJogosultsag()
		rpt.Site = Me.Site
		Return rpt
	End Function

	''' <summary>
	''' Returns Nothing for every request without reading it.
	''' </summary>
	Public Overridable Function GetCustomizedCacheKey(ByVal request As RequestContext) As String Implements ICachedReport.GetCustomizedCacheKey
		Dim key As String = Nothing
		Return key
	End Function
End Class
