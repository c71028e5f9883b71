' A button whose click passes itself and its argument table, with its Command string stored under
' the key "Cmd", to DoCommand on the Control of the AbstractForm that contains it.
Imports System.ComponentModel

Public Class DbButton
    Inherits Button

#Region "Private members"

    Private _command As String
    ''' <summary>
    ''' The same Hashtable is reused on every click, so the "Cmd" entry written there is also
    ''' visible to anyone holding Args.
    ''' </summary>
    Private _args As New Hashtable

#End Region ' Private members

#Region "Public Properties"

    <Category("DoCommand"), _
    Description("A parancs")> Public Property Command() As String
        Get
            Return _command
        End Get
        Set(ByVal Value As String)
            _command = Value
        End Set
    End Property

    <Category("DoCommand"), _
    Description("A parancs argumentumai")> Public Property Args() As Hashtable
        Get
            Return _args
        End Get
        Set(ByVal Value As Hashtable)
            _args = Value
        End Set
    End Property

#End Region ' Public properties

#Region "Constructors"

    Sub New()
        MyBase.New()
        Me.FlatStyle = FlatStyle.Popup
    End Sub

#End Region ' Constructors

#Region "Event Handlers"

    Sub DbButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Click
        ' Hashtable.Add throws on a duplicate key, so any earlier "Cmd" is removed first; Remove
        ' does nothing when the key is absent.
        _args.Remove("Cmd")
        _args.Add("Cmd", Me.Command)
        ' The button must sit on an AbstractForm, or the cast fails.
        DirectCast(Me.FindForm, AbstractForm).Control.DoCommand(Me, _args)
    End Sub

#End Region ' Event Handlers

#Region "Private/Protected Methods"

#End Region ' Private/Protected Methods

End Class
