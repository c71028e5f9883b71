'''<summary>
'''resource name: ListaTopSzallitok.rpt
'''Description is not available.
'''</summary>
Public Class ListaTopSzallitok
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    '''<summary>
    '''Constructor
    '''</summary>
    Public Sub New()
        ' Only the ReportClass base constructor runs here. CachedListaTopSzallitok.CreateReport
        ' constructs this class with a parameterless New and then copies its own Site, so the
        ' constructor must stay argument-free.
        MyBase.New
    End Sub

    '''<summary>
    '''Resource name
    '''</summary>
    Public Overrides Property ResourceName() As String
        Get
            ' ReportClass loads the embedded .rpt under this exact name, and every section and
            ' parameter getter below reads from that loaded layout. The empty setter drops
            ' assigned values, so the name cannot be changed through this property.
            Return "ListaTopSzallitok.rpt"
        End Get
        Set
        End Set
    End Property

    '''<summary>
    '''Section Section1
    '''</summary>
    <System.ComponentModel.BrowsableAttribute(false), _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Sections are fetched by index from ReportDefinition.Sections. This report exposes
            ' nine, indexes 0 through 8, and the mapping holds only as long as the .rpt keeps that
            ' order.
            Return Me.ReportDefinition.Sections(0)
        End Get
    End Property

    '''<summary>
    '''Section Section2
    '''</summary>
    <System.ComponentModel.BrowsableAttribute(false), _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section2() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 1. Only Section1 and Section2 have suffixes equal to their positions here.
            Return Me.ReportDefinition.Sections(1)
        End Get
    End Property

    '''<summary>
    '''Section Section6
    '''</summary>
    <System.ComponentModel.BrowsableAttribute(false), _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section6() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Section6 maps to index 2, because the suffix is the section's name in the layout
            ' while the index is its order.
            Return Me.ReportDefinition.Sections(2)
        End Get
    End Property

    '''<summary>
    '''Section Section7
    '''</summary>
    <System.ComponentModel.BrowsableAttribute(false), _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section7() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(3)
        End Get
    End Property

    '''<summary>
    '''Section Section12
    '''</summary>
    <System.ComponentModel.BrowsableAttribute(false), _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section12() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Section12 is at index 4, ahead of Section3 at index 5, so the names give no order.
            Return Me.ReportDefinition.Sections(4)
        End Get
    End Property

    '''<summary>
    '''Section Section3
    '''</summary>
    <System.ComponentModel.BrowsableAttribute(false), _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section3() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(5)
        End Get
    End Property

    '''<summary>
    '''Section Section13
    '''</summary>
    <System.ComponentModel.BrowsableAttribute(false), _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section13() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Section13 is at index 6, between Section3 and Section4. Adding a section before it
            ' in the .rpt would move it to index 7.
            Return Me.ReportDefinition.Sections(6)
        End Get
    End Property

    '''<summary>
    '''Section Section4
    '''</summary>
    <System.ComponentModel.BrowsableAttribute(false), _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section4() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(7)
        End Get
    End Property

    '''<summary>
    '''Section Section5
    '''</summary>
    <System.ComponentModel.BrowsableAttribute(false), _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section5() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Section5 reads index 8, the last of the nine, so this property assumes the .rpt
            ' still contains at least nine sections.
            Return Me.ReportDefinition.Sections(8)
        End Get
    End Property

    '''<summary>
    '''Parameter Verzio
    '''</summary>
    <System.ComponentModel.BrowsableAttribute(false), _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_Verzio() As CrystalDecisions.Shared.IParameterField
        Get
            ' Parameter fields are positional too: Verzio 0, Cim 1, Feltetelek1 2, Feltetelek2 3.
            ' This is the same order as ListaTimeTable, while ListaTartozas places Cim last.
            Return Me.DataDefinition.ParameterFields(0)
        End Get
    End Property

    '''<summary>
    '''Parameter Cim
    '''</summary>
    <System.ComponentModel.BrowsableAttribute(false), _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_Cim() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(1)
        End Get
    End Property

    '''<summary>
    '''Parameter Feltetelek1
    '''</summary>
    <System.ComponentModel.BrowsableAttribute(false), _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_Feltetelek1() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(2)
        End Get
    End Property

    '''<summary>
    '''Parameter Feltetelek2
    '''</summary>
    <System.ComponentModel.BrowsableAttribute(false), _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_Feltetelek2() As CrystalDecisions.Shared.IParameterField
        Get
            ' Index 3 is the last of the four parameters. Adding or reordering parameters in the
            ' .rpt requires updating these indexes.
            Return Me.DataDefinition.ParameterFields(3)
        End Get
    End Property
End Class
