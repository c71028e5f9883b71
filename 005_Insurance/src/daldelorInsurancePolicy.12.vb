' The code manages the person (detail) rows of an insurance policy: saving, cancelling and
' deleting a row, clearing its passenger data, and keeping the age, headcount and position
' displays in step with the current row. Detail rows are reached through DetailCM and DetailView,
' while the policy header is read and written through ParentTableCM. Saving checks the name, the
' birth date, the product's age limits and, when only one person exists, the address. It then
' commits the edit, recalculates the price and copies that person into empty client fields.
' Deleting a row, saving and moving between rows all recompute the headcount shown on the form.
Imports System.ComponentModel
Imports C1.Win.C1Command
Imports CaltaVik.Globals

Partial Public Class daldelorInsurancePolicy
    Inherits CaltaVik.DataForm

#Region " This code is needed by the Windows Form Designer "
#End Region

#Region " Detail edit methods "
    ''' <summary>
    ''' Each failed check sets an error on the control or shows a message, then exits before
    ''' EndCurrentEdit, so the row stays open for correction.
    ''' </summary>
    Private Sub SaveDetailBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveDetailBTN.Click
        Dim mostani As Date
        Dim dr As DataRow
        Dim InsuranceException As InsuranceException
        ' Today is read from the database server rather than the local clock. Cutting off the time
        ' makes a birth date of today pass the future-date check below.
        mostani = CDate(ExecuteScalar("select getdate()", Nothing, False))
        mostani = New Date(mostani.Year, mostani.Month, mostani.Day) 'delete the time
        ClearDetailErrors()
        If DetailCM.Current("insdet_Name").length < 1 Then
            ErrorProvider.SetError(insdet_Name, GetMessage(396))
            Exit Sub
        End If
        ' Only products other than REPJEGY_BIZTOSITAS_UNIID need a birth date and an age within
        ' the product's limits.
        If ParentTableCM.Current("ins_insprod_UniId") <> REPJEGY_BIZTOSITAS_UNIID Then
            If IsDBNull(DetailCM.Current("insdet_DateOfBirth")) Then
                ErrorProvider.SetError(insdet_DateOfBirth, GetMessage(397))
                Exit Sub
            Else
                ' The age box is filled before the future-date check, so it shows a value even
                ' when the save is rejected.
                detail_age.Value = CalculateAge(Date.Now, CDate(DetailCM.Current("insdet_DateOfBirth")))
                If DetailCM.Current("insdet_DateOfBirth") > mostani Then
                    ErrorProvider.SetError(insdet_DateOfBirth, GetMessage(398))
                    Exit Sub
                End If
                ' Finds the product row by the header's product id. Taking element (0) assumes the
                ' product is present in istInsuranceProduct.
                dr = InsurancePolicyDS1.istInsuranceProduct.Select("insprod_UniId=" & ParentTableCM.Current("ins_insprod_UniId").ToString)(0)
                ' Both limits are inclusive. With a minimum of 18 and a maximum of 70, age 70
                ' passes and 71 fails. Message 402's {1}, {2} and {3} are replaced with the
                ' minimum, the maximum and the name, and style 48 shows the exclamation icon.
                If detail_age.Value < dr("insprod_MinimumAge") Or detail_age.Value > dr("insprod_MaximumAge") Then
                    MsgBox(GetMessage(402).Replace("{1}", dr("insprod_MinimumAge").ToString).Replace("{2}", dr("insprod_MaximumAge")) _
                    .Replace("{3}", DetailCM.Current("insdet_Name")), 48, GetMessage(386))
                    Exit Sub
                End If
            End If
        End If
        ' Postcode, city and address are required only when this is the sole person, the company
        ' is not EUB and the product is not REPJEGY_BIZTOSITAS_UNIID.
        If DetailCM.Count = 1 And insco_TechId <> CaltaVik.Enums.Insurance.Company.EUB And ParentTableCM.Current("ins_insprod_UniId") <> REPJEGY_BIZTOSITAS_UNIID Then
            If DetailCM.Current("insdet_PostCode").length < 1 Or DetailCM.Current("insdet_City").length < 1 Then
                ErrorProvider.SetError(insdet_PostCode, GetMessage(377))
                Exit Sub
            End If
            If DetailCM.Current("insdet_Address").length < 1 Then
                ErrorProvider.SetError(insdet_Address, GetMessage(377))
                Exit Sub
            End If
        End If
        ' The edit is committed first, so the price calculation and the header copy below see the
        ' saved values.
        DetailCM.EndCurrentEdit()
        InsuranceDetailState = CaltaVik.Enums.FormStates.NONE
        setDetailButtonsMode(False)

        ' A failing price calculation of type InsuranceException does not stop the save. Other
        ' exception types still propagate.
        Try
            CalculateFinalPrice()
        Catch InsuranceException
            'ignore error
        End Try
        ' Only while the header has no client name: the first saved person becomes the client, and
        ' later saves leave the header as it is.
        If ParentTableCM.Current("ins_ClientName").length = 0 Then
            ParentTableCM.Current("ins_pass_TechId") = DetailCM.Current("insdet_pass_TechId")
            ParentTableCM.Current("ins_ClientName") = DetailCM.Current("insdet_Name")
            ParentTableCM.Current("ins_ClientPostCode") = DetailCM.Current("insdet_PostCode")
            ParentTableCM.Current("ins_ClientCity") = DetailCM.Current("insdet_City")
            ParentTableCM.Current("ins_ClientAddress") = DetailCM.Current("insdet_Address")
            ParentTableCM.Current("ins_ClientCountry_UniId") = DetailCM.Current("insdet_country_UniId")
            SetClientFields()
        End If
        CalculateTotalHeadcount()
        UpdateDetailPositionLabel()
    End Sub

    ''' <summary>
    ''' A new row is ended and then removed at the current position, so no half-filled person is
    ''' left in the list. An edited row gets its earlier values back.
    ''' </summary>
    Private Sub CancelDetailBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelDetailBTN.Click
        Select Case InsuranceDetailState

            Case CaltaVik.Enums.FormStates.NEW_REC
                DetailCM.EndCurrentEdit()
                DetailCM.RemoveAt(DetailCM.Position)

            Case CaltaVik.Enums.FormStates.EDIT
                DetailCM.CancelCurrentEdit()
        End Select
        InsuranceDetailState = CaltaVik.Enums.FormStates.NONE
        setDetailButtonsMode(False)
        ClearDetailErrors()
    End Sub

    Private Sub DeleteDetailBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteDetailBTN.Click
        ' Style 4 asks Yes/No. The headcount and price are recomputed only after a confirmed
        ' delete, but the buttons are reset either way.
        If MsgBox(GetMessage(378), 4, GetMessage(379)) = MsgBoxResult.Yes Then
            DetailView.Delete(DetailCM.Position)
            CalculateTotalHeadcount()
            CalculateFinalPrice()
        End If
        initDetailButtons()
    End Sub
#End Region
#Region " Printing "
    Private Sub InsertPassanger_MenuItem_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles InsertPassanger_MenuItem.Click
        ' Opens the passenger form with id 0 in edit mode, as a child registered through the MDI
        ' parent.
        Dim frm As New Finance.daldelorPassenger(0, CaltaVik.Enums.FormTypes.EDIT)
        CObj(MdiParent).FormBirth(frm, Me)
    End Sub

    Private Sub DeletePassanger_MenuItem_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles DeletePassanger_MenuItem.Click
        ' Unlinks the passenger and blanks every personal field of the current row. Text fields
        ' get "" and id fields get 0, while dates get DBNull.
        DetailCM.Current("insdet_pass_TechId") = 0
        DetailCM.Current("insdet_Name") = ""
        DetailCM.Current("insdet_PostCode") = ""
        DetailCM.Current("insdet_City") = ""
        DetailCM.Current("insdet_Address") = ""
        DetailCM.Current("insdet_country_UniId") = 0
        DetailCM.Current("insdet_DateOfBirth") = DBNull.Value
        DetailCM.Current("insdet_PassportNumber") = ""
        DetailCM.Current("insdet_PassportDate") = DBNull.Value
        DetailCM.Current("insdet_PassportOrg") = ""
        ' With the birth date now DBNull, this call resets the age box to 0.
        insdet_DateOfBirth_Validated(Nothing, Nothing)
        DetailCM.Current("insdet_MotherName") = ""

        SetDetailFields()
        insdet_Name.Focus()
        DetailCM.Refresh()

    End Sub
#End Region

    Private Sub insdet_Name_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles insdet_Name.Validated
        ' The boxes are open on a new policy before its first person is added: with no person there is nothing to read.
        If DetailCM.Count = 0 Then Exit Sub
        If DetailCM.Current("insdet_Name").length > 0 Then
            ErrorProvider.SetError(insdet_Name, "")
        End If
    End Sub

    Private Sub insdet_DateOfBirth_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles insdet_DateOfBirth.Validated
        ' Same guard as for the name: no rows means no Current row.
        If DetailCM.Count = 0 Then Exit Sub
        If Not IsDBNull(DetailCM.Current("insdet_DateOfBirth")) Then
            detail_age.Value = CalculateAge(Date.Now, CDate(DetailCM.Current("insdet_DateOfBirth")))
            ErrorProvider.SetError(insdet_DateOfBirth, "")
        Else
            detail_age.Value = 0
        End If
        ' Pushes the row's values back to the bound controls.
        DetailCM.Refresh()
    End Sub

    Private Sub DetailCM_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DetailCM.PositionChanged
        ' Moving to another person refreshes its age and the totals. The position label is updated
        ' even when the list is empty.
        If DetailCM.Count > 0 Then
            If Not IsDBNull(DetailCM.Current("insdet_DateOfBirth")) Then
                detail_age.Value = CalculateAge(Date.Now, CDate(DetailCM.Current("insdet_DateOfBirth")))
            Else
                detail_age.Value = 0
            End If
            CalculateTotalHeadcount()
        End If
        UpdateDetailPositionLabel()
    End Sub

    Private Sub PrintPassangersButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintPassangersButton.Click
        ' The menu opens 20 pixels below the button's top-left corner.
        Me.PrintPassangerMenu.ShowContextMenu(PrintPassangersButton, New System.Drawing.Point(0, 20))
    End Sub

    Private Sub PrintPassangerView_MenuItem_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles PrintPassangerView_MenuItem.Click
        Dim frm As CaltaVik.daldelorPrintView
        ' The report is filtered to the current policy's ins_UniId.
        frm = New CaltaVik.daldelorPrintView("BiztositasUtaslista.rpt", InsurancePolicyDS1, "{isvInsurancePolicy.ins_UniId}=" & ParentTableCM.Current("ins_UniId").ToString, Nothing, Nothing, "", Nothing, Nothing, Nothing, "", 0, 0, 0, 0)
        CObj(MdiParent).FormBirth(frm, Me)
    End Sub

    Private Sub UpdateDetailPositionLabel()
        If DetailCM.Count > 0 Then
            ' Position is zero-based, so the third of five persons shows "3/5".
            DetailPositionLabel.Text = (DetailCM.Position + 1).ToString & "/" & DetailCM.Count.ToString
        Else
            DetailPositionLabel.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Days are counted inclusively. A span ending nine days after it starts shows 10. With a
    ''' lengthened policy, both spans are counted inclusively and added: 9 + 4 + 2 gives 15 for a
    ''' 10-day and a 5-day span.
    ''' </summary>
    Private Function CalculateValidDaySpan() As Integer
        If ParentTableCM.Count > 0 Then
            Dim ValidSpan, LengthenSpan As TimeSpan
            ValidSpan = ParentTableCM.Current("ins_DateTo").subtract(ParentTableCM.Current("ins_DateFrom"))
            ValidDaySpan.Text = (ValidSpan.Days + 1).ToString
            ' A non-null orig_DateFrom marks a lengthened policy, and orig_DateTo is then read
            ' alongside it.
            If Not IsDBNull(ParentTableCM.Current("orig_DateFrom")) Then
                LengthenSpan = ParentTableCM.Current("orig_DateTo").subtract(ParentTableCM.Current("orig_DateFrom"))
                LengthenDaySpan.Text = (LengthenSpan.Days + 1).ToString
                Return ValidSpan.Days + LengthenSpan.Days + 2
            End If
            LengthenDaySpan.Text = ""
            Return ValidSpan.Days + 1
        End If
        LengthenDaySpan.Text = ""
        ValidDaySpan.Text = ""
        Return 0
    End Function

    ''' <summary>
    ''' Counts every row in DetailView and those aged 65 or more, writing both counts into the
    ''' header text boxes.
    ''' </summary>
    Private Function CalculateTotalHeadcount() As Integer
        Dim total As Integer = 0
        Dim over65 As Integer = 0
        Dim drv As DataRowView
        For Each drv In DetailView
            total += 1
            ' AndAlso skips the age calculation for a missing birth date, so such a person counts
            ' toward the total but not toward the 65-and-over group.
            If Not IsDBNull(drv("insdet_DateOfBirth")) AndAlso CalculateAge(Now, CDate(drv("insdet_DateOfBirth"))) >= 65 Then
                over65 += 1
            End If
        Next
        head_totalTB.Text = total.ToString
        head_65TB.Text = over65.ToString
    End Function

End Class
