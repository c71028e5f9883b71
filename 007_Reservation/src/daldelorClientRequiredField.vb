' Lists each client required field from the parent view in a checked list, writes each item's
' check back to its row as 1 or 0 on save, and rebuilds the list from the view on cancel. Items
' and rows are matched only by position, so the list must keep the view's order.
Imports System
Imports System.ComponentModel.Design
Imports System.Data.SqlClient
Imports Base
Imports Reservation.PublicClass
Imports System.Windows.Forms

Partial Public Class daldelorClientRequiredField
    Inherits CaltaVik.DataForm

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub daldelorClientRequiredField__InitializeDataForm() Handles MyBase._InitializeDataForm
        SetNaviButtons(False, False, True, False, False, False, True)
        SetParentDataSource(ClientRequiredFieldDA, "", "")
    End Sub

    Private Sub daldelorClientRequiredField_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i As Integer
        ' The count comes from ParentTableCM while the rows are read from ParentView, so both must
        ' have the same number of rows.
        For i = 0 To ParentTableCM.Count - 1
            Me.ClientRequiredFieldList.Items.Add(ParentView.Item(i)("clientreqfield_Name"), ParentView.Item(i)("clientreqfield_Value"))
        Next
    End Sub

    Private Sub ClientRequiredFieldList_ItemCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemCheckEventArgs) Handles ClientRequiredFieldList.ItemCheck
        ' The first item is locked: any check change on index 0 is forced back to Checked.
        If e.Index = 0 Then e.NewValue = CheckState.Checked
    End Sub

    Private Sub daldelorClientRequiredField__Save(ByVal Sender As System.Object, ByVal e As CaltaVik.EventArgs.SaveEventArg) Handles MyBase._Save
        Dim i As Integer
        For i = 0 To Me.ClientRequiredFieldList.Items.Count - 1
            ' Item 2 checked sets row 2 to 1; unchecked sets it to 0.
            If Me.ClientRequiredFieldList.CheckedIndices.Contains(i) Then
                ParentView.Item(i).Item("clientreqfield_Value") = 1
            Else
                ParentView.Item(i).Item("clientreqfield_Value") = 0
            End If
        Next
    End Sub

    Private Sub daldelorClientRequiredField__Canceled() Handles MyBase._Canceled
        Dim i As Integer
        ' Clearing first stops cancel from adding a second copy of every item.
        Me.ClientRequiredFieldList.Items.Clear()
        For i = 0 To ParentTableCM.Count - 1
            Me.ClientRequiredFieldList.Items.Add(ParentView.Item(i)("clientreqfield_Name"), ParentView.Item(i)("clientreqfield_Value"))
        Next
    End Sub
End Class
