' Edits which columns a list form shows and in what order, using a parent list-form table and its
' child column rows, which are linked through the list form's UniId. A column moves between the
' available and visible lists when its Visible flag is flipped. It changes position when its Order
' value is swapped with its neighbour's in the visible list. The _Modify handler repairs duplicate
' Order values, so later swaps always exchange distinct numbers, and then recalculates which
' buttons are enabled.
Option Strict Off
Option Explicit On 

Public Class daldelorListFormSettings
    Inherits CaltaVik.DataForm

    Private Sub daldelorListFormSettings__InitializeDataForm() Handles Me._InitializeDataForm
        SetNaviButtons(True, False, True, False, False, False, True)
        SetParentDataSource(ListFormDA, "listform_Name", "")
        ' Child column rows are matched to the current list form by pairing listform_UniId with
        ' listformcolumn_listform_UniId.
        AddChildDataSource(ListFormSettingsDS1.istListFormColumn, ListFormColumnDA, "listform_UniId", "listformcolumn_listform_UniId", True)
    End Sub

    Private Sub daldelorListFormSettings__Modify() Handles Me._Modify
        Dim values As New ArrayList, found As Boolean = False
        For Each row As DataRow In ListFormSettingsDS1.istListFormColumn.Rows
            ' ArrayList.Contains compares the boxed values with Equals, and the scan stops at the
            ' first repeated Order value.
            If values.Contains(row.Item("listformcolumn_Order")) Then found = True : Exit For
            values.Add(row.Item("listformcolumn_Order"))
        Next
        ' Without distinct Order values, the Up and Down handlers would swap two equal numbers and
        ' the column would not move.
        If found Then
            'rename orders
            Dim order As Integer = 1
            ' Renumbers every row, hidden columns included, sorted by the old Order values.
            ' For example, orders 1, 2, 2, 5 become 1, 2, 3, 4.
            For Each row As DataRow In ListFormSettingsDS1.istListFormColumn.Select("", "listformcolumn_Order")
                row.Item("listformcolumn_Order") = order : order += 1
            Next
        End If
        UpdateEnabledButtons()
    End Sub

    Private Sub UpdateEnabledButtons()
        AddColumnBTN.Enabled = AvailableColumnsView.Count > 0
        RemoveColumnBTN.Enabled = VisibleColumnsView.Count > 0
        ' For example, with three visible items and index 2 selected, Up is enabled but Down is
        ' not, because 2 < 3 - 1 is false.
        UpColumnBTN.Enabled = VisibleColumnsView.Count > 1 And VisibleColumnsListBox.SelectedIndex > 0
        DownColumnBTN.Enabled = VisibleColumnsView.Count > 1 And VisibleColumnsListBox.SelectedIndex >= 0 And VisibleColumnsListBox.SelectedIndex < VisibleColumnsListBox.Items.Count - 1
    End Sub

    Private Sub AddColumnBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddColumnBTN.Click
        ' The row is found by building a filter expression from the selected UniId and taking the
        ' first match.
        ListFormSettingsDS1.istListFormColumn.Select("listformcolumn_UniId=" + AvailColumnsListBox.SelectedValue.ToString)(0).Item("listformcolumn_Visible") = True
        UpdateEnabledButtons()
    End Sub

    Private Sub RemoveColumnBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RemoveColumnBTN.Click
        ' This clears the Visible flag on the selected column's row, without touching its Order
        ' value.
        ListFormSettingsDS1.istListFormColumn.Select("listformcolumn_UniId=" + VisibleColumnsListBox.SelectedValue.ToString)(0).Item("listformcolumn_Visible") = False
        UpdateEnabledButtons()
    End Sub

    Private Sub UpColumnBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpColumnBTN.Click
        Dim cid As Integer = VisibleColumnsListBox.SelectedValue
        ' Each list item is a row indexed by column name, late-bound under Option Strict Off. This
        ' one is the neighbour just above the selection.
        Dim aid As Integer = VisibleColumnsListBox.Items(VisibleColumnsListBox.SelectedIndex - 1)("listformcolumn_UniId")
        Dim corder As Integer = ListFormSettingsDS1.istListFormColumn.Select("listformcolumn_UniId=" + cid.ToString)(0).Item("listformcolumn_Order")
        ' The two rows exchange Order values. For example, if the current column has 4 and the one
        ' above has 2, they end up with 2 and 4.
        ListFormSettingsDS1.istListFormColumn.Select("listformcolumn_UniId=" + cid.ToString)(0).Item("listformcolumn_Order") = ListFormSettingsDS1.istListFormColumn.Select("listformcolumn_UniId=" + aid.ToString)(0).Item("listformcolumn_Order")
        ListFormSettingsDS1.istListFormColumn.Select("listformcolumn_UniId=" + aid.ToString)(0).Item("listformcolumn_Order") = corder
        ' Refreshing the currency manager lets the list re-sort, and reselecting cid keeps the
        ' moved column selected.
        CType(VisibleColumnsListBox.BindingContext(VisibleColumnsView), CurrencyManager).Refresh()
        VisibleColumnsListBox.SelectedValue = cid
    End Sub

    Private Sub DownColumnBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DownColumnBTN.Click
        Dim cid As Integer = VisibleColumnsListBox.SelectedValue
        ' This mirrors the Up handler, but the neighbour is the item just below the selection.
        Dim aid As Integer = VisibleColumnsListBox.Items(VisibleColumnsListBox.SelectedIndex + 1)("listformcolumn_UniId")
        Dim corder As Integer = ListFormSettingsDS1.istListFormColumn.Select("listformcolumn_UniId=" + cid.ToString)(0).Item("listformcolumn_Order")
        ListFormSettingsDS1.istListFormColumn.Select("listformcolumn_UniId=" + cid.ToString)(0).Item("listformcolumn_Order") = ListFormSettingsDS1.istListFormColumn.Select("listformcolumn_UniId=" + aid.ToString)(0).Item("listformcolumn_Order")
        ListFormSettingsDS1.istListFormColumn.Select("listformcolumn_UniId=" + aid.ToString)(0).Item("listformcolumn_Order") = corder
        CType(VisibleColumnsListBox.BindingContext(VisibleColumnsView), CurrencyManager).Refresh()
        VisibleColumnsListBox.SelectedValue = cid
    End Sub

    Private Sub VisibleColumnsListBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VisibleColumnsListBox.SelectedIndexChanged
        ' The Up and Down buttons depend on the selected index, so they are re-evaluated on every
        ' change.
        UpdateEnabledButtons()
    End Sub

End Class
