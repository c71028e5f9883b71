''' <summary>
''' Modal dialog that closes with OK only when at least one of five invoice checkboxes is ticked,
''' otherwise it shows a warning and stays open; the cancel button always closes it with Cancel.
''' </summary>
Public Class daldelorSetFapadTicketInvoice

    Private Sub OkButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OkButton.Click
        ' The form stays open and its result is unchanged.
        If Not center_FPinvoiceNumber.Checked And Not center_FPinvoicePassanger.Checked And Not center_FPinvoiceAirline.Checked And Not center_FPinvoiceRealizeService.Checked And Not center_FPInvoiceRoute.Checked Then
            MsgBox("Jelöljön ki legalább egy elemet!", MsgBoxStyle.OkOnly Or MsgBoxStyle.Exclamation, "Hiba")
            Exit Sub
        End If

        ' The caller reads this result to choose between OK and Cancel.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub MegseButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MegseButton.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
End Class
