' Typed wrapper over the embedded Nemet_EgyediSzolgaltatasok.rpt report, which ReportClass loads
' from the name that ResourceName returns. Six Section properties and one parameter accessor read
' ReportDefinition.Sections and DataDefinition.ParameterFields by position, so they follow the
' order stored in the .rpt file.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports System
Imports System.ComponentModel


Public Class Nemet_EgyediSzolgaltatasok
    Inherits ReportClass

    ''' <summary>
    ''' The setter does nothing, so the resource name cannot be redirected.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            Return "Nemet_EgyediSzolgaltatasok.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property

    ''' <summary>
    ''' Hidden from the designer's property grid and not serialized into designer code.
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
    Public ReadOnly Property Section3() As Section
        Get
            Return ReportDefinition.Sections(2)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section4() As Section
        Get
            Return ReportDefinition.Sections(3)
        End Get
    End Property

    ''' <summary>
    ''' Section6 comes before Section5: it returns index 4, while Section5 returns index 5.
    ''' </summary>
    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section6() As Section
        Get
            Return ReportDefinition.Sections(4)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section5() As Section
        Get
            Return ReportDefinition.Sections(5)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_Tipus() As IParameterField
        Get
            ' The only parameter, at position 0; Nemet_EgyediNyomtatvany exposes a parameter whose
            ' name joins this report's name with Tipus.
            Return DataDefinition.ParameterFields(0)
        End Get
    End Property

End Class
