' Ties ListaFoglalasCashFlow.rpt to a typed report class and a cache component. This definition
' has the most sections of the set, fourteen, and the report class reaches each of them by
' position. It also reaches four parameters by position. All of these properties depend on the
' .rpt keeping its present order. The cache component declares the report always cacheable under
' the default timeout without shared logon details. It creates a new report, given its own Site,
' every time CreateReport runs.
Imports System.ComponentModel
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared

Public Class ListaFoglalasCashFlow
	Inherits ReportClass

	''' <summary>
	''' Assignments are ignored, so the report is always found under this resource name.
	''' </summary>
	Public Overrides Property ResourceName() As String
		Get
			Return "ListaFoglalasCashFlow.rpt"
		End Get
		Set(ByVal value As String)
			' Do nothing
		End Set
	End Property

	''' <summary>
	''' Empty; the implicit base ReportClass constructor runs and nothing else is prepared here.
	''' </summary>
	Public Sub New()
	End Sub

	''' <summary>
	''' Numbers in these names do not follow positions: Section9 reads index 4, Section13 index 5,
	''' Section11 index 6 and Section3 index 7. Browsable(False) and Hidden keep these live lookups
	''' out of the property grid and out of designer-generated code.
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
	Public ReadOnly Property Section9() As Section
		Get
			Return ReportDefinition.Sections(4)
		End Get
	End Property

	<Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
	Public ReadOnly Property Section13() As Section
		Get
			Return ReportDefinition.Sections(5)
		End Get
	End Property

	<Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
	Public ReadOnly Property Section11() As Section
		Get
			Return ReportDefinition.Sections(6)
		End Get
	End Property

	<Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
	Public ReadOnly Property Section3() As Section
		Get
			Return ReportDefinition.Sections(7)
		End Get
	End Property

	<Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
	Public ReadOnly Property Section12() As Section
		Get
			Return ReportDefinition.Sections(8)
		End Get
	End Property

	''' <summary>
	''' Section14 reads index 9, then Section10 reads 10 and Section8 reads 11, so renaming by
	''' number would pick the wrong band.
	''' </summary>
	<Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
	Public ReadOnly Property Section14() As Section
		Get
			Return ReportDefinition.Sections(9)
		End Get
	End Property

	<Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
	Public ReadOnly Property Section10() As Section
		Get
			Return ReportDefinition.Sections(10)
		End Get
	End Property

	<Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
	Public ReadOnly Property Section8() As Section
		Get
			Return ReportDefinition.Sections(11)
		End Get
	End Property

	<Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
	Public ReadOnly Property Section4() As Section
		Get
			Return ReportDefinition.Sections(12)
		End Get
	End Property

	''' <summary>
	''' Index 13 is the last one addressed, so the definition needs all fourteen sections or this
	''' getter throws.
	''' </summary>
	<Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
	Public ReadOnly Property Section5() As Section
		Get
			Return ReportDefinition.Sections(13)
		End Get
	End Property

	''' <summary>
	''' Parameters follow the order Verzio 0, Cim 1, Feltetelek1 2, Feltetelek2 3, as in most
	''' sibling reports but not ListaFoglalas.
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
''' ICachedReport wrapper for the cash-flow report; its property setters all drop their values.
''' </summary>
<System.Drawing.ToolboxBitmap(GetType(ExportOptions), "report.bmp")> _
Public Class CachedListaFoglalasCashFlow
	Inherits Component
	Implements ICachedReport

	Public Sub New()
		MyBase.New()
	End Sub

	''' <summary>
	''' Always True; the cache may keep and reuse generated copies of this report.
	''' </summary>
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
	''' A new report per call, carrying this component's Site so it joins the same container.
	''' </summary>
	Public Overridable Function CreateReport() As ReportDocument Implements ICachedReport.CreateReport
		Dim rpt As ListaFoglalasCashFlow = New ListaFoglalasCashFlow()
		rpt.Site = Me.Site
		Return rpt
	End Function

	''' <summary>
	''' No request detail is read, and the key is always Nothing.
	''' </summary>
	Public Overridable Function GetCustomizedCacheKey(ByVal request As RequestContext) As String Implements ICachedReport.GetCustomizedCacheKey
		Dim key As String = Nothing
		Return key
	End Function
End Class
