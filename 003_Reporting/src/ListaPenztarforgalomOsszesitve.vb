' Typed access to the embedded ListaPenztarforgalomOsszesitve.rpt report. ResourceName names the
' layout that the ReportClass base loads, and the other properties fetch sections and parameters
' by position each time they are read, storing nothing. The section layout matches
' ListaPenztarforgalom: seven sections, with Section6 and Section7 before Section3. There are four
' parameters, ending at Cim, because NyitoEgyenleg is not exposed. Reordering anything in the .rpt
' shifts what every getter returns.
Imports System.ComponentModel

Public Class ListaPenztarforgalomOsszesitve
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    ''' <summary>
    ''' The setter drops assigned names, so the wrapper is tied to this resource.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            Return "ListaPenztarforgalomOsszesitve.rpt"
        End Get
        Set(ByVal Value As String)
            ' Do nothing
        End Set
    End Property

#Region " Report Sections "

    ''' <summary>
    ''' Hidden from the property grid and kept out of designer serialization. The index is the
    ''' section's position in the loaded layout.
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
            ' Position 2 despite the name; Section6 and Section7 come before Section3 in this
            ' layout.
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
            ' Section3 is the fifth section, at index 4.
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
            ' Section5 is the seventh and last section (index 6), so the layout must hold at least
            ' seven.
            Return Me.ReportDefinition.Sections(6)
        End Get
    End Property

#End Region

#Region " Report Parameter Fields "

    ''' <summary>
    ''' Parameters are looked up by position in DataDefinition.ParameterFields, in the order Verzio
    ''' 0, Feltetelek1 1, Feltetelek2 2, Cim 3. A parameter added or moved in the .rpt changes which
    ''' field each property returns.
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
            ' Highest index exposed here; the layout needs at least four parameter fields for this
            ' to resolve.
            Return Me.DataDefinition.ParameterFields(3)
        End Get
    End Property

#End Region

End Class
