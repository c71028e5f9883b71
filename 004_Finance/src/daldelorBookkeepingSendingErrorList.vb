Option Explicit On 

Imports System.Data.SqlClient
Imports CaltaVik

Public Class daldelorBookkeepingSendingErrorList
    Inherits CaltaVik.AbstractForm

    private fileName As String

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Public Sub New( _
        ByVal Control As CaltaVik.AbstractControl, _
        ByVal CallForm As Object, _
        ByVal FormType As Enums.FormTypes, _
        ByVal fileName As String)

        MyBase.New(Control, CallForm, FormType)
        Me.fileName = fileName
        'This call is required by the Windows Form Designer.
        InitializeComponent()
        'Add any initialization after the InitializeComponent() call
    End Sub

    Public Sub New(ByVal Control As CaltaVik.AbstractControl, ByVal fileName As String)
        MyBase.New(Control)
        Me.fileName = fileName
        'This call is required by the Windows Form Designer.
        InitializeComponent()
        'Add any initialization after the InitializeComponent() call
    End Sub

    Public Overloads Sub Show()
        If System.IO.File.Exists(fileName) Then
            Loadfile()
            MyBase.Show()
        End If
    End Sub

    Private Sub Loadfile()
        Dim f As System.IO.StreamReader
        Dim s As String
        f = New System.IO.StreamReader(fileName)
        Dim db As Byte
        tbErrorList.Clear()

        db = 0
        While Not f.Peek < 0
            s = f.ReadLine()
            If db >= 11 Then
                tbErrorList.AppendText(s + vbCrLf)
            Else
                db += 1
            End If
        End While
        f.Close()
    End Sub

    Private Sub btClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btClose.Click
        Me.close()
    End Sub

End Class
