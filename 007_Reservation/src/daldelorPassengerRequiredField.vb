''' <summary>
''' Edits a set of named on/off flags as a checked list. On load, each row of the parent data view
''' adds an item with its name, checked by its stored value. Saving writes 1 or 0 back to each row
''' by list position. Cancelling clears and refills the list from the view, and the first item
''' cannot be unchecked.
''' </summary>
Public Class daldelorPassengerRequiredField

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub daldelorPassengerRequiredField__InitializeDataForm() Handles MyBase._InitializeDataForm
        SetNaviButtons(False, False, True, False, False, False, True)
        SetParentDataSource(PassengerRequiredFieldDA, "", "")
    End Sub

    Private Sub daldelorPassengerRequiredField_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i As Integer

        'itemeket feltöltjük
        For i = 0 To ParentTableCM.Count - 1
            ' Item i comes from view row i, so list positions match view rows; Save depends on
            ' that order.
            PassengerRequiredFieldList.Items.Add(ParentView.Item(i).Item("passreqfield_Name"), ParentView.Item(i).Item("passreqfield_Value"))
        Next
    End Sub

    Private Sub PassengerRequiredFieldList_ItemCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemCheckEventArgs) Handles PassengerRequiredFieldList.ItemCheck
        ' Any change to item 0, by user or code, is overridden to Checked.
        If e.Index = 0 Then
            'A 0. elemet nem hagyhatja kijelölés nélkül
            e.NewValue = CheckState.Checked
        End If
    End Sub

    Private Sub daldelorPassengerRequiredField__Save(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.SaveEventArg) Handles MyBase._Save
        Dim i As Integer
        'adatházba mentés
        For i = 0 To PassengerRequiredFieldList.Items.Count - 1
            If PassengerRequiredFieldList.CheckedIndices.Contains(i) Then
                ' Rows are addressed by list index, not by name.
                ParentView.Item(i).Item("passreqfield_Value") = 1
            Else
                ParentView.Item(i).Item("passreqfield_Value") = 0
            End If
        Next
    End Sub

    Private Sub daldelorPassengerRequiredField__Canceled() Handles MyBase._Canceled
        Dim i As Integer

        'itemek törlése és újratöltése
        PassengerRequiredFieldList.Items.Clear()
        For i = 0 To ParentTableCM.Count - 1
            PassengerRequiredFieldList.Items.Add(ParentView.Item(i).Item("passreqfield_Name"), ParentView.Item(i).Item("passreqfield_Value"))
        Next
    End Sub
End Class
