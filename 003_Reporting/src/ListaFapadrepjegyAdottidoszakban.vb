' Ties the ListaFapadrepjegyAdottidoszakban.rpt definition to a typed report class and pairs it
' with a component that hands that report to the Crystal cache. The report class reaches nine
' sections and four parameters of the loaded definition by fixed position. Its properties
' therefore stay correct only while the .rpt keeps the same section and parameter order. The cache
' component creates a new report instance on every CreateReport call and fixes cacheability,
' timeout and logon sharing in code.
Imports System.ComponentModel
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared

Public Class ListaFapadrepjegyAdottidoszakban
	Inherits ReportClass

	''' <summary>
	''' The setter ignores assignments, so the report is always located by this one resource name,
	''' whatever a caller sets.
	''' </summary>
	Public Overrides Property ResourceName() As String
		Get
			Return "ListaFapadrepjegyAdottidoszakban.rpt"
		End Get
		Set(ByVal value As String)
			' Do nothing
		End Set
	End Property

	Public Sub New()
	End Sub

	''' <summary>
	''' Each Section property reads ReportDefinition.Sections by index, and its number does not
	''' match that position: Section6 is index 2 and Section13 is index 4. Browsable(False) and
	''' Hidden keep these live lookups out of the property grid and out of designer-generated code.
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
	Public ReadOnly Property Section13() As Section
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
	Public ReadOnly Property Section14() As Section
		Get
			Return ReportDefinition.Sections(6)
		End Get
	End Property

	<Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
	Public ReadOnly Property Section4() As Section
		Get
			Return ReportDefinition.Sections(7)
		End Get
	End Property

	''' <summary>
	''' Index 8 is the last position addressed, so the definition must hold at least nine sections
	''' or this getter throws.
	''' </summary>
	<Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
	Public ReadOnly Property Section5() As Section
		Get
			Return ReportDefinition.Sections(8)
		End Get
	End Property

	''' <summary>
	''' Parameters are also taken by position: Verzio 0, Cim 1, Feltetelek1 2, Feltetelek2 3. A
	''' reordered .rpt would make these names return other prompts.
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
''' Cache descriptor for the report class above; all of its ICachedReport answers are constants.
''' </summary>
<System.Drawing.ToolboxBitmap(GetType(ExportOptions), "report.bmp")> _
Public Class CachedListaFapadrepjegyAdottidoszakban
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
	''' Every call builds a separate report and copies this component's Site onto it, so the report
	''' shares the container of the component that made it.
	''' </summary>
	Public Overridable Function CreateReport() As ReportDocument Implements ICachedReport.CreateReport
		Dim rpt As ListaFapadrepjegyAdottidoszakban = New ListaFapadrepjegyAdottidoszakban()
		rpt.Site = Me.Site
		Return rpt
	End Function

	''' <summary>
	''' The request is never read and the result is always Nothing, so this method adds nothing to
	''' tell cached copies apart per request.
	''' </summary>
	Public Overridable Function GetCustomizedCacheKey(ByVal request As RequestContext) As String Implements ICachedReport.GetCustomizedCacheKey
		Dim key As String = Nothing
		Return key
	End Function
End Class
