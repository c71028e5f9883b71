' Typed wrapper for the embedded ListaPenzugyiElszamolasokSzallitora.rpt report. ResourceName
' gives the layout that the ReportClass base loads, and the read-only properties fetch its nine
' sections and four parameter fields by position on every read, holding no state. Section numbers
' in the names run out of step with positions (for example, Section8 is index 4 and Section9 is
' index 6). The parameter order also differs from the cash-flow reports: Cim is second, not last.
' Any reordering in the .rpt changes what each getter returns.
Imports System.ComponentModel

Public Class ListaPenzugyiElszamolasokSzallitora
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    ''' <summary>
    ''' The setter discards assignments, so this wrapper always names this resource.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            Return "ListaPenzugyiElszamolasokSzallitora.rpt"
        End Get
        Set(ByVal Value As String)
            ' Do nothing
        End Set
    End Property

#Region " Report Sections "

    ''' <summary>
    ''' Hidden from the property grid and from designer serialization. The index is the section's
    ''' position in layout order.
    ''' </summary>
    <Browsable(False), DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(0)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section2() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(1)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section6() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Third section (index 2), even though it is named Section6.
            Return Me.ReportDefinition.Sections(2)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section7() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(3)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section8() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Section8 is the fifth section, placed between Section7 and Section3.
            Return Me.ReportDefinition.Sections(4)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section3() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Section3 is at index 5, not index 2 as its name might suggest.
            Return Me.ReportDefinition.Sections(5)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section9() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Section9 comes before Section4 and Section5, at index 6.
            Return Me.ReportDefinition.Sections(6)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section4() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(7)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section5() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Last section at index 8, so the layout must hold at least nine sections.
            Return Me.ReportDefinition.Sections(8)
        End Get
    End Property

#End Region

#Region " Report Parameter Fields "

    ''' <summary>
    ''' Parameters follow their position in DataDefinition.ParameterFields: Verzio 0, Cim 1,
    ''' Feltetelek1 2, Feltetelek2 3.
    ''' </summary>
    <Browsable(False), DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_Verzio() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(0)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_Cim() As CrystalDecisions.Shared.IParameterField
        Get
            ' Cim is index 1 here, but index 3 in the ListaPenztarforgalom reports, so code must
            ' not assume it has the same position across reports.
            Return Me.DataDefinition.ParameterFields(1)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_Feltetelek1() As CrystalDecisions.Shared.IParameterField
        Get
            ' Feltetelek1 and Feltetelek2 sit one place later than in the cash-flow reports
            ' because Cim comes before them.
            Return Me.DataDefinition.ParameterFields(2)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_Feltetelek2() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(3)
        End Get
    End Property

#End Region

End Class
