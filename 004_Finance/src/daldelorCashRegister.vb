''' <summary>
''' A cash-register maintenance form built on CaltaVik.DataForm that reacts to the base form's
''' events. On initialization it loads lookup tables into CashRegisterDS and binds the parent data
''' source with the filter "cashreg_sysactive=1 AND cashreg_InOut=1". The CashIn/CashOut radio pair
''' is not bound: each position change copies cashreg_InOut into it, and Save writes it back as 1 or
''' 0 before checking name and currency. The office and user combos are coupled: picking an office
''' filters UserView to that office's users, and picking a user sets and locks the office. Modify
''' replays both handlers so this pairing holds as soon as editing begins.
''' </summary>
Public Class daldelorCashRegister
    Inherits CaltaVik.DataForm

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub daldelorCashRegister__InitializeDataForm() Handles MyBase._InitializeDataForm
        SetNaviButtons(True, True, True, True, False, False, True)
        'Setting up assistant-views...
        AddAssistantView("SELECT center_TechId, center_Name FROM istCenter WHERE center_sysactive=1", CashRegisterDS.istCenter, "", -1) '(szervezeti egység táblához)
        AddAssistantView("SELECT office_TechId, office_Name FROM istOffice WHERE office_sysactive=1 ORDER BY office_Name", CashRegisterDS.istOffice, "- Üres -", 1) '(azért, hogy a comboba bekerülhessen egy üres érték is.)
        AddAssistantView("SELECT user_TechId, user_Name, user_office_TechId FROM istUser WHERE user_sysactive=1 ORDER BY user_Name", CashRegisterDS.istUser, "- Üres -", 1) '(azért, hogy a comboba bekerülhessen egy üres érték is.)
        AddAssistantView("SELECT curr_UniId, curr_Name FROM istCurrency WHERE curr_sysactive=1 ORDER BY curr_Name", CashRegisterDS.istCurrency, "- Üres -", 1) '(azért, hogy a comboba bekerülhessen egy üres érték is.)
        AddAssistantView("SELECT paymode_UniId, paymode_NameHun FROM istPaymentMode WHERE paymode_sysactive=1 AND paymode_UniId<>6 AND paymode_UniId<>7 AND paymode_UniId<>8 ORDER BY paymode_NameHun", CashRegisterDS.istPaymentMode, "", -1)
        ' Bank name and account number are joined into one Name column, so the combo shows a
        ' single readable label per account.
        AddAssistantView("SELECT bankacc_UniId, bankacc_BankName + ' ' + bankacc_AccountNumber as Name FROM istBankAccount WHERE bankacc_SysActive=1", CashRegisterDS.istBankAccount, "--- Üres ---", 1)
        'Setting up the parent's datasource...
        SetParentDataSource(CashRegisterDA, "cashreg_Name", "cashreg_sysactive=1 AND cashreg_InOut=1")
    End Sub

    Private Sub daldelorCashRegister__PositonChanged() Handles MyBase._PositonChanged
        ' A nonzero stored flag means cash in; any other value selects cash out.
        If ParentTableCM.Current("cashreg_InOut") Then
            CashIn.Checked = True
            CashOut.Checked = False
        Else
            CashIn.Checked = False
            CashOut.Checked = True
        End If
    End Sub


    Private Sub daldelorCashRegister__FormStateChanged(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.FormStateChangedEventArg) Handles MyBase._FormStateChanged
        Select Case e.FormState
            Case CaltaVik.Enums.FormStates.dfs_AddNew, CaltaVik.Enums.FormStates.dfs_Edit, CaltaVik.Enums.FormStates.dfs_Search
                cashreg_Name.Focus()
            Case CaltaVik.Enums.FormStates.dfs_Browse
                ' Clearing the filter on return to Browse undoes the office restriction applied
                ' during editing, so every loaded user can be shown again.
                UserView.RowFilter = ""
                ParentTableCM.Refresh()
        End Select
    End Sub


    Private Sub daldelorCashRegister__AddNew() Handles MyBase._AddNew
        'Setting defaults
        CashIn.Checked = True
        ' The new record's center defaults to the value returned for active centers, and Refresh
        ' pushes it to the bound controls.
        ParentTableCM.Current("cashreg_center_TechId") = CaltaVik.Globals.ExecuteScalar("SELECT center_TechId FROM istCenter WHERE center_sysactive=1", Nothing, False)
        'Refreshing data to ensure new items are up-to-date
        ParentTableCM.Refresh()
    End Sub

    Private Sub daldelorCashRegister__Save(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.SaveEventArg) Handles MyBase._Save
        ' The flag is written before validation, so even a cancelled save leaves the row's InOut
        ' matching the radio buttons.
        If CashIn.Checked Then
            ParentTableCM.Current("cashreg_InOut") = 1
        Else
            ParentTableCM.Current("cashreg_InOut") = 0
        End If
        If ParentTableCM.Current("cashreg_Name").ToString.Length = 0 Then
            ErrorProvider.SetError(cashreg_Name, CaltaVik.Globals.GetMessage(371))
            e.Cancel = True
        End If
        ' Both checks always run, so both errors can show at once. Currency is required unless the
        ' register type is 10: type 10 with currency 0 passes, while any other type with currency
        ' 0 is rejected.
        If ParentTableCM.Current("cashreg_cashregtype_UniId") <> 10 Then
            If ParentTableCM.Current("cashreg_curr_UniId") = 0 Then
                ErrorProvider.SetError(cashreg_curr_UniId, CaltaVik.Globals.GetMessage(372))
                e.Cancel = True
            End If
        End If
        Application.DoEvents()
    End Sub

    Private Sub daldelorCashRegister__Delete(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.DeleteEventArg) Handles MyBase._Delete
        e.ConfirmMessage = "Biztos, hogy törli a pénztárat?"
    End Sub

    Private Sub cashreg_Name_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cashreg_Name.Validated
        ' The error is cleared only once the name is non-empty, so an error set by Save stays
        ' until the user fixes the field.
        If cashreg_Name.Text.Length > 0 Then
            ErrorProvider.SetError(cashreg_Name, "")
        End If
    End Sub


    Private Sub cashreg_curr_UniId_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cashreg_curr_UniId.Validated
        If cashreg_curr_UniId.SelectedValue > 0 Then
            ErrorProvider.SetError(cashreg_curr_UniId, "")
        End If
    End Sub

    Private Sub cashreg_office_TechId_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cashreg_office_TechId.SelectedValueChanged
        If FormState = CaltaVik.Enums.FormStates.dfs_Edit Or FormState = CaltaVik.Enums.FormStates.dfs_AddNew Then
            ' The user is captured before filtering because changing RowFilter can change the
            ' combo's current selection.
            Dim User As Object = cashreg_user_TechId.SelectedValue
            If cashreg_office_TechId.SelectedValue() > 0 Then
                ' For office 5 the filter is "user_TechId=0 OR user_office_TechId=5". The id 0 row
                ' stays visible because this handler selects it to clear the user.
                UserView.RowFilter = "user_TechId=0 OR user_office_TechId=" & cashreg_office_TechId.SelectedValue.ToString
            Else
                UserView.RowFilter = ""
            End If
            ' A new office clears the user, unless the chosen user belongs to that office; then the
            ' user is chosen again, as the filter above may have dropped the selection.
            If User > 0 AndAlso CashRegisterDS.istUser.Select("user_TechId=" & User.ToString & " AND user_office_TechId=" & cashreg_office_TechId.SelectedValue.ToString).Length > 0 Then
                cashreg_user_TechId.SelectedValue = User
            Else
                cashreg_user_TechId.SelectedValue = 0
            End If
        End If
    End Sub


    Private Sub cashreg_user_TechId_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cashreg_user_TechId.SelectedValueChanged
        If cashreg_user_TechId.SelectedValue > 0 Then
            ' The office comes from the user's row in istUser and is mirrored into the combo.
            ' Setting the combo raises its own SelectedValueChanged, which keeps this user because
            ' he belongs to that office. Disabling the combo stops an office being picked that
            ' contradicts the user.
            ParentTableCM.Current("cashreg_office_TechId") = CashRegisterDS.istUser.Select("user_TechId=" & cashreg_user_TechId.SelectedValue.ToString)(0)("user_office_TechId")
            cashreg_office_TechId.SelectedValue = ParentTableCM.Current("cashreg_office_TechId")
            cashreg_office_TechId.Enabled = False
        Else
            cashreg_office_TechId.Enabled = True
        End If
    End Sub


    Private Sub daldelorCashRegister__Modify() Handles MyBase._Modify
        ' The office handler runs first to filter and keep or clear the user. The user handler
        ' then locks the office when a user is set.
        cashreg_office_TechId_SelectedValueChanged(Me, Nothing)
        cashreg_user_TechId_SelectedValueChanged(Me, Nothing)
        ParentTableCM.Refresh()
    End Sub

End Class
