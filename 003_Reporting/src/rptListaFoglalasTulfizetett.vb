''' <summary>
''' Exposes the report layout stored as the embedded resource ListaFoglalasTulfizetett.rpt through a
''' typed ReportClass, and pairs it with a component that hands fresh instances of it to the Crystal
''' Reports cache. The typed class adds no logic of its own: each accessor reaches into
''' ReportDefinition.Sections or DataDefinition.ParameterFields by a fixed position, so the section
''' and parameter order inside the .rpt file must stay as these indexes expect. The Cached class
''' answers the ICachedReport questions with fixed values, discards every value written to its
''' setters, and builds a new report object on each CreateReport call, carrying over only the
''' component's Site.
''' </summary>
Public Class ListaFoglalasTulfizetett
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    ''' <summary>
    ''' The ReportClass base uses this name to locate the embedded layout; the setter ignores
    ''' whatever is assigned, so the resource cannot be switched at run time.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            ' This string has to match the embedded .rpt resource name exactly; renaming the file
            ' or this value alone breaks the link between the class and its layout.
            Return "ListaFoglalasTulfizetett.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property

    ''' <summary>
    ''' Browsable(False) and Hidden serialization keep these read-only accessors out of the property
    ''' grid and out of designer-generated code.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(False), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Sections are fetched by position, not by name, so Section1 here simply means
            ' whatever section sits first in the loaded definition.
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
            ' The number in a property name does not follow the index: Section6 reads index 2,
            ' Section7 index 3, Section10 index 4 and Section8 index 5. After rearranging sections
            ' in the designer, check this mapping rather than trusting the names.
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
    Public ReadOnly Property Section10() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(4)
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(False), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section8() As CrystalDecisions.CrystalReports.Engine.Section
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
    Public ReadOnly Property Section9() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Section9 comes before Section11 here, at index 7 and 8, which is the reverse of
            ' their order in ListaFoglalasUgyintezokent.
            Return Me.ReportDefinition.Sections(7)
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(False), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section11() As CrystalDecisions.CrystalReports.Engine.Section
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
            ' Index 10 is the highest position read, so every accessor works only if the loaded
            ' definition holds at least eleven sections.
            Return Me.ReportDefinition.Sections(10)
        End Get
    End Property

    ''' <summary>
    ''' Parameters are also looked up by position: Verzio 0, Feltetelek1 1, Feltetelek2 2, Cim 3.
    ''' Code that fills them through these properties relies on the .rpt declaring its parameters in
    ''' that same order.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(False), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_Verzio() As CrystalDecisions.Shared.IParameterField
        Get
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
            ' Cim is last here at index 3, while ListaFoglalasUtasletszam and
            ' ListaFoglalasUtasletszamIndulas put Cim at index 1, so shared calling code must not
            ' assume a single parameter order.
            Return Me.DataDefinition.ParameterFields(3)
        End Get
    End Property

End Class
''' <summary>
''' Factory component through which the caching layer creates ListaFoglalasTulfizetett reports; the
''' ToolboxBitmap attribute only selects the designer toolbox icon, read from report.bmp beside the
''' ExportOptions type.
''' </summary>
<Global.System.Drawing.ToolboxBitmap(GetType(CrystalDecisions.Shared.ExportOptions), "report.bmp")> Public Class CachedListaFoglalasTulfizetett
    Inherits Global.System.ComponentModel.Component
    Implements Global.CrystalDecisions.ReportSource.ICachedReport

#Region " ICachedReport Members "

    Public Overridable Property IsCacheable() As Boolean Implements Global.CrystalDecisions.ReportSource.ICachedReport.IsCacheable
        Get
            ' The getter returns True unconditionally; assigning False through the setter has no
            ' effect because the value is dropped.
            Return True
        End Get
        Set(ByVal Value As Boolean)
            ' Do Nothing
        End Set
    End Property

    Public Overridable Property ShareDBLogonInfo() As Boolean Implements Global.CrystalDecisions.ReportSource.ICachedReport.ShareDBLogonInfo
        Get
            ' Fixed at False, so this factory never reports database logon information as
            ' shareable; any assigned value is discarded.
            Return False
        End Get
        Set(ByVal Value As Boolean)
            ' Do Nothing
        End Set
    End Property

    Public Overridable Property CacheTimeOut() As Global.System.TimeSpan Implements Global.CrystalDecisions.ReportSource.ICachedReport.CacheTimeOut
        Get
            ' Returns the library's default timeout constant; a different timeout needs this
            ' getter changed, since assignments are ignored.
            Return Global.CrystalDecisions.ReportSource.CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set(ByVal Value As Global.System.TimeSpan)
            ' Do Nothing
        End Set
    End Property

    ''' <summary>
    ''' Each call returns a separate new report object, so parameter values or logon settings
    ''' applied to one instance are not present on the next one created here.
    ''' </summary>
    Public Overridable Function CreateReport() As Global.CrystalDecisions.CrystalReports.Engine.ReportDocument Implements Global.CrystalDecisions.ReportSource.ICachedReport.CreateReport
        Dim rptDoc As ListaFoglalasTulfizetett = New ListaFoglalasTulfizetett()
        ' Copy the site into the new instance
        rptDoc.Site = Me.Site
        ' Return the new instance
        Return rptDoc
    End Function

    ''' <summary>
    ''' The request argument is never read, and returning Nothing leaves key generation entirely to
    ''' the library.
    ''' </summary>
    Public Overridable Function GetCustomizedCacheKey(ByVal request As Global.CrystalDecisions.Shared.RequestContext) As String Implements Global.CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey
        ' The default cache key is produced internally - by returning null here, we ensure
        ' that result is used.  If you wanted to return your own cache key, you could do that here.
        Return Nothing
    End Function

#End Region
End Class
