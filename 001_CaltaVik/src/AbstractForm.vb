Imports System.Windows.Forms
Imports System.ComponentModel

Public Class AbstractForm
    Implements ICommand

#Region " Control Declaration "

    ''' <summary>
    ''' Holds the value DoCommand returns. It is reset to Nothing at the start of each call, so
    ''' overriding hooks can set it and leave no value from an earlier call.
    ''' </summary>
    Protected result As Object

#End Region

#Region " Form-specific properties "

    Public ReadOnly Property DbConnection() As SqlClient.SqlConnection
        Get
            Return Connection
        End Get
    End Property

    ''' <summary>
    ''' Assigned only by the three-argument constructor (directly or through the one-argument one).
    ''' It stays Nothing when the form is built with the parameterless constructor.
    ''' </summary>
    Private _Control As AbstractControl
    Public ReadOnly Property Control() As AbstractControl
        Get
            Return _Control
        End Get
    End Property

#End Region

#Region " Konstruktor "

    Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
        'Add any initialization after the InitializeComponent() call

    End Sub

    Public Sub New(ByVal Control As AbstractControl)
        ' Chains with no calling form and the SimpleForm type.
        Me.New(Control, Nothing, CaltaVik.Enums.FormTypes.SimpleForm)
    End Sub

    Public Sub New(ByVal Control As AbstractControl, ByVal CallForm As System.Object, ByVal FormType As Enums.FormTypes)
        MyBase.New(CallForm, FormType)
        Me._Control = Control
        'This call is required by the Windows Form Designer.
        InitializeComponent()
        'Add any initialization after the InitializeComponent() call

    End Sub

#End Region

#Region "Dummy Command Interface Implementation"

    ''' <summary>
    ''' Calls BeforeDoCommand and then AfterDoCommand, then returns result. The hooks' Boolean
    ''' results are ignored, so a False from BeforeDoCommand does not skip AfterDoCommand.
    ''' </summary>
    Public Overridable Function DoCommand(ByVal Sender As Object, ByVal Args As System.Collections.Hashtable) As Object Implements ICommand.DoCommand
        result = Nothing
        Me.BeforeDoCommand(Sender, Args)
        Me.AfterDoCommand(Sender, Args)
        Return result
    End Function

    ''' <summary>
    ''' The default hook does nothing and returns True.
    ''' </summary>
    Public Overridable Function BeforeDoCommand(ByVal sender As Object, ByVal args As Collections.Hashtable) As Boolean Implements ICommand.BeforeDoCommand
        Return True
    End Function

    Public Overridable Function AfterDoCommand(ByVal sender As Object, ByVal args As Collections.Hashtable) As Boolean Implements ICommand.AfterDoCommand
        Return True
    End Function

#End Region

End Class
