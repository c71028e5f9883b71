''' <summary>
''' Exposes the layout embedded as ListaFoglalasUgyintezokent.rpt through a typed ReportClass and
''' supplies a cache factory that creates instances of it. The typed class only forwards to
''' ReportDefinition.Sections and DataDefinition.ParameterFields at fixed indexes, so its
''' correctness rests on the section and parameter order inside the .rpt file. The Cached companion
''' implements ICachedReport with constant answers, ignores all setter input, and produces a brand
''' new report per CreateReport call, passing along nothing but its Site.
''' </summary>
Public Class ListaFoglalasUgyintezokent
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    ''' <summary>
    ''' The base class loads the layout named here; writes to this property are silently dropped.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            ' Must equal the embedded resource name of the .rpt file; changing one side without
            ' the other disconnects the class from its layout.
            Return "ListaFoglalasUgyintezokent.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property

    ''' <summary>
    ''' Hidden from the property grid and from designer serialization, so these accessors are never
    ''' written into generated designer code.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(False), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Lookup is positional: index 0 is whichever section the loaded definition lists
            ' first.
            Return Me.ReportDefinition.Sections(0)
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(False), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section2() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(1)
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(False), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section6() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Names and indexes diverge: Section6 is index 2 and Section7 index 3.
            Return Me.ReportDefinition.Sections(2)
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(False), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section7() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(3)
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(False), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section8() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Section8 sits at index 4 and Section10 at index 5 here, the opposite of
            ' ListaFoglalasTulfizetett, so copying accessor code between these two reports swaps
            ' those sections.
            Return Me.ReportDefinition.Sections(4)
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(False), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section10() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(5)
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(False), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section3() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(6)
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(False), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section11() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Section11 at index 7 and Section9 at index 8 are likewise reversed compared with
            ' ListaFoglalasTulfizetett.
            Return Me.ReportDefinition.Sections(7)
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(False), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section9() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(8)
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(False), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section4() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(9)
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(False), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section5() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 10 is the highest read, so the definition must contain at least eleven
            ' sections for every accessor to work.
            Return Me.ReportDefinition.Sections(10)
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(False), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_Verzio() As CrystalDecisions.Shared.IParameterField
        Get
            ' Parameter order here is Verzio 0, Feltetelek1 1, Feltetelek2 2, Cim 3; values
            ' assigned through these properties land on whatever parameter holds that position.
            Return Me.DataDefinition.ParameterFields(0)
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(False), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_Feltetelek1() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(1)
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(False), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_Feltetelek2() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(2)
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(False), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_Cim() As CrystalDecisions.Shared.IParameterField
        Get
            ' Cim at index 3 matches ListaFoglalasTulfizetett but not the Utasletszam reports,
            ' which keep Cim at index 1.
            Return Me.DataDefinition.ParameterFields(3)
        End Get
    End Property

End Class
''' <summary>
''' Component the Crystal Reports cache uses to obtain new ListaFoglalasUgyintezokent instances; the
''' attribute only picks its designer toolbox icon.
''' </summary>
<Global.System.Drawing.ToolboxBitmap(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> Public Class CachedListaFoglalasUgyintezokent
    Inherits Global.System.ComponentModel.Component
    Implements Global.CrystalDecisions.ReportSource.ICachedReport

#Region " ICachedReport Members "

    Public Overridable Property IsCacheable() As Boolean Implements Global.CrystalDecisions.ReportSource.ICachedReport.IsCacheable
        Get
            ' Returns True no matter what was assigned, because the setter keeps nothing.
            Return True
        End Get
        Set(ByVal Value As Boolean)
            ' Do Nothing
        End Set
    End Property

    Public Overridable Property ShareDBLogonInfo() As Boolean Implements Global.CrystalDecisions.ReportSource.ICachedReport.ShareDBLogonInfo
        Get
            ' Always False for sharing database logon information; assignments have no effect.
            Return False
        End Get
        Set(ByVal Value As Boolean)
            ' Do Nothing
        End Set
    End Property

    Public Overridable Property CacheTimeOut() As Global.System.TimeSpan Implements Global.CrystalDecisions.ReportSource.ICachedReport.CacheTimeOut
        Get
            ' Hands back the library's default timeout constant; changing the timeout requires
            ' editing this getter, not setting the property.
            Return Global.CrystalDecisions.ReportSource.CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set(ByVal Value As Global.System.TimeSpan)
            ' Do Nothing
        End Set
    End Property

    ''' <summary>
    ''' Builds a fresh report on every call, so per-instance state such as parameter values starts
    ''' over for each object returned.
    ''' </summary>
    Public Overridable Function CreateReport() As Global.CrystalDecisions.CrystalReports.Engine.ReportDocument Implements Global.CrystalDecisions.ReportSource.ICachedReport.CreateReport
        ' Typed as the concrete report class, although callers receive it only as a
        ' ReportDocument.
        Dim rptDoc As ListaFoglalasUgyintezokent = New ListaFoglalasUgyintezokent()
        ' Copy the site into the new instance
        rptDoc.Site = Me.Site
        ' Return the new instance
        Return rptDoc
    End Function

    ''' <summary>
    ''' The request is ignored; returning Nothing lets the library compute the cache key itself.
    ''' </summary>
    Public Overridable Function GetCustomizedCacheKey(ByVal request As Global.CrystalDecisions.Shared.RequestContext) As String Implements Global.CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey
        ' The default cache key is produced internally - by returning null here, we ensure
        ' that result is used.  If you wanted to return your own cache key, you could do that here.
        Return Nothing
    End Function

#End Region
End Class
