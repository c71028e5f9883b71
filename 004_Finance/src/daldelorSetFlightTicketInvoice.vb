Public Class daldelorSetFlightTicketInvoice

    Private Sub OkButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OkButton.Click
        ' Only these four boxes count; ticking just airline code, route or remark shows the
        ' warning and keeps the dialog open without returning OK.
        If center_FTinvoiceNumber.Checked = False And center_FTinvoicePassanger.Checked = False And center_FTinvoicePretence.Checked = False And center_FTinvoiceRealizeService.Checked = False Then
            MsgBox("Jelöljön ki legalább egy elemet!", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "Hiba")
            Exit Sub
        End If
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub MegseButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MegseButton.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

End Class
