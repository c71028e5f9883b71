''' <summary>
''' Shows seven checkboxes and closes with DialogResult OK only when at least one is ticked, or with
''' Cancel from the other button.
''' </summary>
Public Class daldelorSetFlightTicketInvoice

    Private Sub OkButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OkButton.Click
        ' With no box ticked the warning shows and the dialog stays open without returning OK.
        If center_FTinvoiceNumber.Checked = False And center_FTinvoicePassanger.Checked = False And center_FTinvoicePretence.Checked = False And center_FTinvoiceRealizeService.Checked = False And center_FTInvoiceAirline.Checked = False And center_FTInvoiceRoute.Checked = False And center_FTInvoiceComment.Checked = False Then
            MsgBox("Jelöljön ki legalább egy elemet!", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "Hiba")
            Exit Sub
        End If
        ' Setting DialogResult before Close makes ShowDialog return OK to the caller.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub MegseButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MegseButton.Click
        ' Cancel needs no check, so this closes whatever boxes are ticked.
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

End Class
