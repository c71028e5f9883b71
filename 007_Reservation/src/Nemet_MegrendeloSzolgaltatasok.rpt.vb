' Typed wrapper for the embedded Nemet_MegrendeloSzolgaltatasok.rpt report, which ReportClass
' loads from the resource name that ResourceName returns. Five Section properties map to
' ReportDefinition.Sections indexes 0 to 4 in name order, and two parameter accessors read
' DataDefinition.ParameterFields positions 0 and 1.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports System
Imports System.ComponentModel


''' <summary>
''' Built by CachedNemet_MegrendeloSzolgaltatasok.CreateReport for the report cache.
''' </summary>
Public Class Nemet_MegrendeloSzolgaltatasok
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            ' A fixed value; the empty setter ignores assignments.
            Return "Nemet_MegrendeloSzolgaltatasok.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property

    ''' <summary>
    ''' Kept out of the property grid and designer serialization; these accessors assume at least
    ''' five sections exist.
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

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section5() As Section
        Get
            Return ReportDefinition.Sections(4)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_ClientTechId() As IParameterField
        Get
            ' Position 0; Nemet_Megrendelo has a parameter whose name joins this report's name
            ' with ClientTechId.
            Return DataDefinition.ParameterFields(0)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_Megrendelo() As IParameterField
        Get
            ' Position 1, paired in the same way with a Nemet_Megrendelo parameter name.
            Return DataDefinition.ParameterFields(1)
        End Get
    End Property

End Class
