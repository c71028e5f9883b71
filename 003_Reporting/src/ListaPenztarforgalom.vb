' Typed wrapper around the embedded ListaPenztarforgalom.rpt Crystal report. ResourceName tells
' the ReportClass base which layout to load, and the read-only properties reach into that layout's
' sections and parameter fields by fixed position. No state is held: each getter reads
' ReportDefinition or DataDefinition when called, so the results follow whatever definition the
' base has loaded. The numbers in the section names do not match positions, so the index inside
' each getter decides what is returned. Moving, adding or removing sections or parameters in the
' .rpt therefore changes what these properties return.
Imports System.ComponentModel

Public Class ListaPenztarforgalom
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    ''' <summary>
    ''' Name of the embedded layout resource. The setter discards assignments, so this wrapper
    ''' always loads this one file.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            Return "ListaPenztarforgalom.rpt"
        End Get
        Set(ByVal Value As String)
            ' Do nothing
        End Set
    End Property

#Region " Report Sections "

    ''' <summary>
    ''' Browsable(False) hides the property from the property grid, and the Hidden serialization
    ''' setting stops designer-generated code from trying to persist it. Every accessor below
    ''' carries the same pair of attributes.
    ''' </summary>
    <Browsable(False), DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Sections are counted by their order in the layout, so this getter assumes the
            ' definition holds at least seven (indexes 0 to 6).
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
            ' The name does not match the position: Section6 is the third section (index 2), and
            ' Section7 is index 3.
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
    Public ReadOnly Property Section3() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Section3 is the fifth section (index 4), which comes after Section6 and Section7 in
            ' the layout.
            Return Me.ReportDefinition.Sections(4)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section4() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(5)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section5() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Last of the seven sections at index 6, even though it is named Section5.
            Return Me.ReportDefinition.Sections(6)
        End Get
    End Property

#End Region

#Region " Report Parameter Fields "

    ''' <summary>
    ''' Parameter fields also go by position in DataDefinition.ParameterFields. Here Verzio is 0,
    ''' Feltetelek1 is 1, Feltetelek2 is 2, Cim is 3 and NyitoEgyenleg is 4, so code that sets a
    ''' value through these properties depends on that order in the .rpt.
    ''' </summary>
    <Browsable(False), DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_Verzio() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(0)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_Feltetelek1() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(1)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_Feltetelek2() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(2)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_Cim() As CrystalDecisions.Shared.IParameterField
        Get
            ' Cim is at index 3 here, as in ListaPenztarforgalomOsszesitve and
            ' ListaPenztarforgalomSajat, but it is index 1 in ListaPenzugyiElszamolasokSzallitora
            ' and ListaRepjegy.
            Return Me.DataDefinition.ParameterFields(3)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_NyitoEgyenleg() As CrystalDecisions.Shared.IParameterField
        Get
            ' This report has a fifth parameter that its Osszesitve and Sajat siblings do not
            ' expose: index 4, so the layout must declare at least five parameters.
            Return Me.DataDefinition.ParameterFields(4)
        End Get
    End Property

#End Region

End Class
