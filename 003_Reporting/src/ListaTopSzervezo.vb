Option Strict Off
Option Explicit On

Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports System
Imports System.ComponentModel

''' <summary>
''' Typed wrapper for the top organisers report. Unlike the other reports here, it has no cached
''' variant.
''' </summary>
Public Class ListaTopSzervezo
    Inherits ReportClass

    ''' <summary>
    ''' Only the base constructor runs, so no property below holds its own state; each one reads
    ''' from the report definition that ReportClass loads.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' The value assigned is ignored, so only this string picks the embedded resource.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            ' Every get returns this constant, so each instance of the class resolves to the same
            ' report layout whatever a caller assigns.
            Return "ListaTopSzervezo.rpt"
        End Get
        Set
            'do nothing
        End Set
    End Property

    ''' <summary>
    ''' Sections are fetched by index. Section9 is index 3, Section7 is index 4 and Section8 is
    ''' index 6. Moving sections in the layout changes what each property returns.
    ''' </summary>
    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section1() As Section
        Get
            Return Me.ReportDefinition.Sections(0)
        End Get
    End Property

    ''' <summary>
    ''' These attributes hide the property from the designer's property grid and keep the designer
    ''' from writing it into generated code; every section and parameter accessor here carries the
    ''' same pair.
    ''' </summary>
    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section2() As Section
        Get
            ' Section2 is index 1, so the first two names still match their positions; from here
            ' on names and positions diverge.
            Return Me.ReportDefinition.Sections(1)
        End Get
    End Property

    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section6() As Section
        Get
            ' Section6 sits at index 2, directly after Section2, so the digit in a section name
            ' says nothing about its place in the collection.
            Return Me.ReportDefinition.Sections(2)
        End Get
    End Property

    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section9() As Section
        Get
            Return Me.ReportDefinition.Sections(3)
        End Get
    End Property

    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section7() As Section
        Get
            Return Me.ReportDefinition.Sections(4)
        End Get
    End Property

    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section3() As Section
        Get
            ' Section3 is index 5, placed after Section9 and Section7.
            Return Me.ReportDefinition.Sections(5)
        End Get
    End Property

    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section8() As Section
        Get
            Return Me.ReportDefinition.Sections(6)
        End Get
    End Property

    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section4() As Section
        Get
            ' Section4 is index 7 and Section5 below is index 8, the highest position these
            ' accessors read, so the layout needs at least nine sections for all of them to work.
            Return Me.ReportDefinition.Sections(7)
        End Get
    End Property

    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Section5() As Section
        Get
            Return Me.ReportDefinition.Sections(8)
        End Get
    End Property

    ''' <summary>
    ''' Indexes 0 to 3 must stay version, title, first filter line and second filter line.
    ''' </summary>
    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_Verzio() As IParameterField
        Get
            ' Each call indexes ParameterFields afresh instead of caching, so the field returned
            ' always reflects the current data definition.
            Return Me.DataDefinition.ParameterFields(0)
        End Get
    End Property

    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_Cim() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(1)
        End Get
    End Property

    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_Feltetelek1() As IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(2)
        End Get
    End Property

    <Browsable(false),  _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>  _
    Public ReadOnly Property Parameter_Feltetelek2() As IParameterField
        Get
            ' Feltetelek2 is position 3, the last parameter exposed here; any parameter past index
            ' 3 has no typed accessor in this class.
            Return Me.DataDefinition.ParameterFields(3)
        End Get
    End Property
End Class
