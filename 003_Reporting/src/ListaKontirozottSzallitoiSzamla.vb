Imports System.ComponentModel

''' <summary>
''' Typed wrapper over ListaKontirozottSzallitoiSzamla.rpt with six sections and four parameters,
''' each read by position.
''' </summary>
Public Class ListaKontirozottSzallitoiSzamla
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    ''' <summary>
    ''' The setter ignores its value, so this wrapper always loads this resource.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            ' The returned name must match the report resource embedded with this class, because
            ' the base class locates the report through this property.
            Return "ListaKontirozottSzallitoiSzamla.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property

    ''' <summary>
    ''' Adds no setup of its own; the properties below look up sections and parameters on every
    ''' access rather than caching them.
    ''' </summary>
    Public Sub New()
        ' Leaves report loading to the inherited ReportClass constructor and members.
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Hides the property from the designer's property grid and keeps it out of designer-generated
    ''' code; the same pair of attributes is on every section and parameter property here.
    ''' </summary>
    <Browsable(False)> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Section6 is at position 2, ahead of Section3, Section4 and Section5 at positions 3
            ' to 5. Only the index decides which section is returned.
            Return Me.ReportDefinition.Sections(0)
        End Get
    End Property

    <Browsable(False)> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section2() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Indexes are zero-based, so position 1 is the second section in the report
            ' definition.
            Return Me.ReportDefinition.Sections(1)
        End Get
    End Property

    <Browsable(False)> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section6() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' If sections are added, removed or reordered in the report file, these fixed indexes
            ' silently return a different section, and an index past the last section fails on
            ' access.
            Return Me.ReportDefinition.Sections(2)
        End Get
    End Property

    <Browsable(False)> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section3() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Section3 sits one position after Section6.
            Return Me.ReportDefinition.Sections(3)
        End Get
    End Property

    <Browsable(False)> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section4() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Position 4, the fifth section of the definition.
            Return Me.ReportDefinition.Sections(4)
        End Get
    End Property

    <Browsable(False)> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section5() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Position 5 is the highest index read, so the report must define at least six
            ' sections.
            Return Me.ReportDefinition.Sections(5)
        End Get
    End Property

    ''' <summary>
    ''' Parameters come from DataDefinition, while sections come from ReportDefinition.
    ''' </summary>
    <Browsable(False)> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_Verzio() As CrystalDecisions.Shared.IParameterField
        Get
            ' Parameter order is Verzio, Feltetelek1, Feltetelek2, Cim, as in ListaKoveteles.
            Return Me.DataDefinition.ParameterFields(0)
        End Get
    End Property

    <Browsable(False)> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_Feltetelek1() As CrystalDecisions.Shared.IParameterField
        Get
            ' Position 1, the second parameter field.
            Return Me.DataDefinition.ParameterFields(1)
        End Get
    End Property

    <Browsable(False)> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_Feltetelek2() As CrystalDecisions.Shared.IParameterField
        Get
            ' Position 2, the third parameter field.
            Return Me.DataDefinition.ParameterFields(2)
        End Get
    End Property

    <Browsable(False)> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_Cim() As CrystalDecisions.Shared.IParameterField
        Get
            ' Cim is read at the highest parameter index, so the report must define at least four
            ' parameter fields for this property to work.
            Return Me.DataDefinition.ParameterFields(3)
        End Get
    End Property

End Class
