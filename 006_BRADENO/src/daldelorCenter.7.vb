' Edits a single center record and its bank accounts, with the form base class raising the
' _InitializeDataForm, _AddNew, _Modify, _Save, _Saved, _Canceled and _FormStateChanged events
' that drive it. Setup registers the center as the parent source, the lookup lists, and the bank
' accounts as a child list keyed on center_TechId. The bank account grid is edited through its own
' CurrencyManager (BankaccCM) with a separate Add/Modify/Save/Cancel/Delete button set. While that
' sub-edit is open, the MDI parent's navigator state is set to Editing, and it is restored to the
' form's own state afterwards. On save, fields are validated, the login credentials are hashed and
' the update directory is normalised.
Imports System.Data
Imports System.Data.SqlClient
Imports System.IO
Imports CaltaVik.Messages.Messages
Imports CaltaVik.MainForm
Imports CaltaVik.Enums
Imports CaltaVik.EventArgs
Imports CaltaVik.Globals
Imports Base.Base
Imports Base.Connection
Imports Base.Utils.Utils

Partial Public Class daldelorCenter
    Inherits CaltaVik.DataForm

    Private Sub QUALARAFolderBrowseBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then
            ' Writes the chosen folder into the current center row. Unlike
            ' BrowseQUALARAPath_Click, it does not call Refresh afterwards.
            ParentTableCM.Current.Item("center_QUALARAFilePath") = FolderBrowserDialog1.SelectedPath
        End If
    End Sub

#Region "Standard methods"

    Private Sub daldelorCenter_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' BankaccCM must be set here, before any bank account button or state handler uses it.
        BankaccCM = Me.BindingContext(BankAccountView)
        ClearErrors()
        ' The logo is bound read-only through a Format handler, which turns the stored bytes into
        ' a Bitmap for display.
        Dim binding As New Binding("Image", ParentView, "center_CompanyLogo")
        AddHandler binding.Format, AddressOf PictureFormat
        LogoPB.DataBindings.Add(binding)
    End Sub

#End Region

#Region "Navigator & bankaccount grid method"

    Private Sub AddNewBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddNewBTN.Click
        ' Swaps the navigator buttons for Save/Cancel, so the grid edit can only end through
        ' SaveBTN_Click or CancelBTN_Click.
        AddNewBTN.Visible = False
        ModifyBTN.Visible = False
        DeleteBTN.Visible = False
        SaveBTN.Visible = True
        SaveBTN.Enabled = True
        CancelBTN.Visible = True
        CancelBTN.Enabled = True
        CType(MdiParent, CaltaVik.MainForm).NavigatorState = FormStates.Editing
        ' Appends a new row to the bank account list and makes it current, so the inputs that open
        ' next edit the new row.
        BankaccCM.AddNew()
        OpenCloseInput(BankTabPage, True, "INPUT", "CONTROL")
        c_bankacc_BankName.Focus()
    End Sub

    Private Sub SaveBTN_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SaveBTN.Click
        AddNewBTN.Visible = True
        ModifyBTN.Visible = True
        DeleteBTN.Visible = True
        SaveBTN.Visible = False
        CancelBTN.Visible = False
        ' Restores the MDI navigator to this form's own state, undoing the Editing state set when
        ' the sub-edit began.
        CType(MdiParent, CaltaVik.MainForm).NavigatorState = Me.FormState
        ' Commits the pending row edit to the bound list. Modify and Delete are then enabled,
        ' because at least one row now exists.
        BankaccCM.EndCurrentEdit()
        OpenCloseInput(BankTabPage, False, "INPUT", "CONTROL")
        ModifyBTN.Enabled = True
        DeleteBTN.Enabled = True
    End Sub

    Private Sub CancelBTN_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CancelBTN.Click
        AddNewBTN.Visible = True
        ModifyBTN.Visible = True
        DeleteBTN.Visible = True
        SaveBTN.Visible = False
        CancelBTN.Visible = False
        CType(MdiParent, CaltaVik.MainForm).NavigatorState = Me.FormState
        ' Discards the pending edit. A row just added by AddNew is dropped, and a modified row
        ' reverts to its previous values.
        BankaccCM.CancelCurrentEdit()
        OpenCloseInput(BankTabPage, False, "INPUT", "CONTROL")
    End Sub

    Private Sub ModifyBTN_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ModifyBTN.Click
        AddNewBTN.Visible = False
        ModifyBTN.Visible = False
        DeleteBTN.Visible = False
        SaveBTN.Visible = True
        SaveBTN.Enabled = True
        CancelBTN.Visible = True
        CancelBTN.Enabled = True
        CType(MdiParent, CaltaVik.MainForm).NavigatorState = FormStates.Editing
        OpenCloseInput(BankTabPage, True, "INPUT", "CONTROL")
        c_bankacc_BankName.Focus()
    End Sub

    Private Sub DeleteBTN_Click(ByVal sender As Object, ByVal e As EventArgs) Handles DeleteBTN.Click
        ' Style 36 is Yes/No buttons plus a question icon, and 6 is the value returned for Yes, so
        ' the row is removed only on Yes.
        Dim result As Integer = MsgBox("Biztosan törli a bankszámlát?", 36, "Kérdés")
        If result = 6 Then
            BankaccCM.RemoveAt(BankaccCM.Position)
            ' With the last row gone there is nothing left to modify or delete, so both buttons
            ' are disabled until a row is added again.
            If BankaccCM.Count = 0 Then
                ModifyBTN.Enabled = False
                DeleteBTN.Enabled = False
            End If
        End If
    End Sub

#End Region

#Region "CaltaVik DataForm implementations"

    Private Sub daldelorCenter_oAddNew() Handles Me._AddNew

        ' Builds the default date from two separate server GETDATE calls: the short date, then a
        ' space, then the short time. Both are formatted with the client's current culture.
        ParentTableCM.Current.Item("center_Date") = CDate(ExecuteScalar("SELECT GETDATE()", Connection, False)).ToShortDateString + " " + CDate(ExecuteScalar("SELECT GETDATE()", Connection, False)).ToShortTimeString()
        ' Refresh pushes the assigned value out to the bound controls.
        ParentTableCM.Refresh()
        Checkbox1.Enabled = EnabledModules.FlightTickets

    End Sub

    Private Sub daldelorCenter_oInitializeDataForm() Handles Me._InitializeDataForm

        'Setting the navigator state
        If GetAccess(37, Nothing) = True Then
            ' The two calls differ only in the third flag, which is true only when GetAccess(37)
            ' allows it.
            SetNaviButtons(False, False, True, False, False, False, True)
        Else
            SetNaviButtons(False, False, False, False, False, False, True)
        End If

        'Setting the master data source
        SetParentDataSource(CenterSDA, "center_Name", "")

        'Building the assistant views
        AddAssistantView("SELECT curr_UniId, curr_Name FROM istCurrency WHERE curr_SysActive=1 ORDER BY curr_Name", CenterDS1.istCurrency, "--- Üres ---", 1)
        ' Only active agencies whose trag_trag_UniId is 0 are listed.
        AddAssistantView("SELECT trag_UniId, trag_Name FROM istTravelAgency WHERE trag_SysActive=1 AND trag_trag_UniId=0 ORDER BY trag_Name", CenterDS1.istTravelAgency, "--- Üres ---", 1)
        AddAssistantView("SELECT user_TechId, user_Name FROM istUser WHERE user_SysActive=1 ORDER BY user_Name", CenterDS1.istUser, "--- Üres ---", 1)
        AddAssistantView("SELECT office_TechId, office_Name FROM istOffice WHERE office_SysActive=1 ORDER BY office_Name", CenterDS1.istOffice, "--- Üres ---", 1)

        'Setting the detail data source
        AddChildDataSource(CenterDS1.istBankAccount, BankAccountSDA, "center_TechId", "bankacc_center_TechId", True)

    End Sub

    Private Sub daldelorCenter_oFormStateChanged(ByVal Sender As Object, ByVal e As FormStateChangedEventArg) Handles Me._FormStateChanged
        Select Case e.FormState
            ' In Lookup, every sub-edit control is closed, and the credential, proxy and SMTP
            ' fields are hidden again. TabControl1 is re-enabled here after the logo menu items
            ' disable it.
            Case FormStates.Lookup
                OpenCloseInput(BankTabPage, False, "INPUT", "CONTROL")
                AddNewBTN.Enabled = False
                ModifyBTN.Enabled = False
                DeleteBTN.Enabled = False
                TabControl1.Enabled = True
                ChangeLoginFields(False)
                ChangeProxyFields(False)
                ChangeSmtpLoginFields(False)
            Case FormStates.Adding
                c_center_Name.Focus()
                AddNewBTN.Enabled = True
                ' When a center is being added, the SMTP fields are shown at once instead of
                ' behind ShowSmtpLoginBTN.
                ChangeSmtpLoginFields(True)
            Case FormStates.Modifying
                c_center_Name.Focus()
                AddNewBTN.Enabled = True
                ' Modify and Delete are enabled only when a bank account exists to act on.
                If BankaccCM.Count > 0 Then
                    ModifyBTN.Enabled = True
                    DeleteBTN.Enabled = True
                End If
        End Select
    End Sub

    Private Sub daldelorCenter_oSave(ByVal Sender As Object, ByVal e As SaveEventArg) Handles Me._Save
        If c_center_Name.Text.Length = 0 Then
            ErrorProvider.SetError(c_center_Name, "")
            ErrorProvider.SetError(c_center_Name, GetMessage(72))
            e.Cancel = True
        End If

        ' Two empty password boxes compare equal, so leaving both blank passes validation.
        If Not c_center_NAPassword.Text.Equals(c_center_NAPassword2.Text) Then
            ErrorProvider.SetError(c_center_NAPassword2, "")
            ErrorProvider.SetError(c_center_NAPassword2, GetMessage(75))
            e.Cancel = True
            ' Switches to the tab holding the confirm field. The cast assumes the field sits
            ' inside exactly one container whose parent is a TabPage.
            TabControl1.SelectedTab = CType(c_center_NAPassword2.Parent.Parent, System.Windows.Forms.TabPage)
        End If

        ' Both checks run before this exit, so the name error and the password error can be shown
        ' together.
        If e.Cancel Then Exit Sub

        ParentTableCM.EndCurrentEdit()
        ' Overwrites the date with the raw server value. This is done after EndCurrentEdit, so
        ' nothing from the controls replaces it.
        ParentTableCM.Current.Item("center_Date") = ExecuteScalar("SELECT GETDATE()", Connection, False)
        ' Only non-empty inputs are hashed and stored. An empty login or password box leaves the
        ' stored hash unchanged.
        If c_center_NALogin.Text.Length > 0 Then ParentTableCM.Current.item("center_NALogin") = GetDolphyHash(c_center_NALogin.Text)
        If c_center_NAPassword.Text.Length > 0 Then ParentTableCM.Current.Item("center_NAPassword") = GetDolphyHash(c_center_NAPassword.Text)

        Dim updateDir As String = ParentTableCM.Current.Item("center_UpdateDir")
        If updateDir.Length > 0 And Not updateDir.EndsWith("\") Then
            ParentTableCM.Current.Item("center_UpdateDir") = updateDir + "\"
        End If

        ParentTableCM.Refresh()
    End Sub

    Private Sub daldelorCenter_oPositonChanged() Handles Me._PositonChanged
    End Sub

    Private Sub daldelorCenter_oSaved(ByVal Sender As Object, ByVal e As SaveEventArg) Handles Me._Saved
        ' Clearing the boxes keeps the plain text out of the form. It also means the next save
        ' will not rehash anything unless the user retypes it.
        c_center_NALogin.Text = ""
        c_center_NAPassword.Text = ""
        c_center_NAPassword2.Text = ""
    End Sub

    Private Sub daldelorCenter_oCanceled() Handles Me._Canceled
        ClearErrors()
        c_center_NALogin.Text = ""
        c_center_NAPassword.Text = ""
        c_center_NAPassword2.Text = ""
    End Sub

#End Region

#Region "Helper methods of daldelorCenter"

#Region "Clear error"

    Private Sub c_center_Name_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles c_center_Name.Validated
        ' The error icon is removed only once the name is non-empty, so it stays visible while the
        ' field is still blank.
        If c_center_Name.Text.Length > 0 Then ErrorProvider.SetError(c_center_Name, "")
    End Sub

    Private Sub c_center_NAPassword2_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles c_center_NAPassword2.Validated
        ' Clears the mismatch error only when the two password boxes agree.
        If c_center_NAPassword.Text.Equals(c_center_NAPassword2.Text) Then ErrorProvider.SetError(c_center_NAPassword2, "")
    End Sub

    Private Sub ClearErrors()
        ErrorProvider.SetError(c_center_Name, "")
        ErrorProvider.SetError(c_center_NAPassword2, "")
    End Sub

#End Region

#Region "Logo processing methods"

    Private Sub Insert_Command_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles Insert_Command.Click
        If LogoFileDialog.ShowDialog = DialogResult.OK Then
            Dim orig As New Bitmap(LogoFileDialog.FileName)
            ' Scale factors that fit the image into 460x290. For a 920x290 image, width is 0.5 and
            ' height is 1, so the minimum is 0.5 and the result is 460x145.
            Dim width As Single = 460 / orig.Width
            Dim height As Single = 290 / orig.Height                'Calculating the zoom rate
            Dim minimum As Single = 1
            ' The smaller factor below 1 wins, and images that already fit keep factor 1, so logos
            ' are never enlarged. For 400x580, width is 1.15 and height is 0.5, so 0.5 gives
            ' 200x290.
            If width < 1 And width < height Then
                minimum = width
            ElseIf height < 1 Then
                minimum = height
            End If
            Dim b As New Bitmap(CInt(orig.Width * minimum), CInt(orig.Height * minimum))
            Dim g As Graphics = Graphics.FromImage(b)
            g.DrawImage(orig, 0, 0, b.Width + 1, b.Height + 1)
            g.Dispose()
            ' Disposing the source bitmap releases the file that the Bitmap constructor opened.
            orig.Dispose()
            LogoPB.Image = b
        End If
    End Sub

    Private Sub Delete_Command_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles Delete_Command.Click
        ' Replaces the logo with the first image in ImageListLogo instead of clearing it.
        LogoPB.Image = ImageListLogo.Images(0)
    End Sub

    Private Sub PictureFormat(ByVal sender As Object, ByVal e As ConvertEventArgs)
        If Not IsDBNull(e.Value) Then
            Dim image As Byte() = CType(e.Value, Byte())
            ' The stream is left open because a Bitmap created from a stream needs that stream for
            ' the image's lifetime.
            Dim mstream As New System.IO.MemoryStream
            mstream.Write(image, 0, image.Length)
            mstream.Position = 0
            Dim bitmap As New Bitmap(mstream)
            e.Value = bitmap
        Else
            ' A DBNull logo shows LogoPB2's image as the placeholder.
            e.Value = LogoPB2.Image
        End If
    End Sub

    Private Sub LogoUploadMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LogoUploadMenu.Click
        If LogoFileDialog.ShowDialog = DialogResult.OK Then
            ' Unlike Insert_Command_Click, the file is shown at its original size. TabControl1
            ' stays disabled until the form returns to Lookup.
            Dim b As New Bitmap(LogoFileDialog.FileName)
            LogoPB.Image = b
            TabControl1.Enabled = False
        End If
    End Sub

    Private Sub LogoDeleteMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LogoDeleteMenu.Click
        LogoPB.Image = Nothing
        TabControl1.Enabled = False
    End Sub

#End Region

#Region "Login info processing methods"

    Private Sub ModifyLoginInfoBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ModifyLoginInfoBTN.Click
        ChangeLoginFields(True)
        c_center_NALogin.Focus()
    End Sub

    Private Sub ChangeLoginFields(ByVal enable As Boolean)
        ' Shows or hides the login editor as a group, and the reveal button always takes the
        ' opposite visibility.
        n_center_MiteNia_UniId.Visible = enable
        l_center_MiteNia_UniId.Visible = enable
        l_center_NALogin.Visible = enable
        l_center_NAPassword.Visible = enable
        l_center_NAPassword2.Visible = enable
        c_center_NALogin.Visible = enable
        c_center_NAPassword.Visible = enable
        c_center_NAPassword2.Visible = enable
        ModifyLoginInfoBTN.Visible = Not enable
    End Sub

    Private Sub ChangeProxyFields(ByVal enable As Boolean)
        c_center_ProxyHost.Visible = enable
        n_center_ProxyPort.Visible = enable
        c_center_ProxyLogin.Visible = enable
        c_center_ProxyPassword.Visible = enable
        l_center_ProxyHost.Visible = enable
        l_center_ProxyPort.Visible = enable
        l_center_ProxyLogin.Visible = enable
        l_center_ProxyPassword.Visible = enable
        ' Same pattern as ChangeLoginFields: the proxy fields stay hidden until ShowMeProxyBTN is
        ' clicked.
        ShowMeProxyBTN.Visible = Not enable
    End Sub

#End Region

#Region "Misc helper funtions"

    Private Sub n_center_MiteNia_UniId_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles n_center_MiteNia_UniId.Validating
        ' Empty text is not numeric, so the field cannot be left blank. Focus stays in it until a
        ' number is entered.
        If Not IsNumeric(n_center_MiteNia_UniId.Text) Then e.Cancel = True
    End Sub

    Private Sub BrowseUpdateDirBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BrowseUpdateDirBTN.Click
        If FolderBrowserDialog1.ShowDialog = DialogResult.OK Then
            ' Save adds the trailing backslash later. Refresh shows the new path in the bound
            ' controls now.
            ParentTableCM.Current.item("center_UpdateDir") = FolderBrowserDialog1.SelectedPath
            ParentTableCM.Refresh()
        End If
    End Sub

    Private Sub ShowMeProxyBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowMeProxyBTN.Click
        ChangeProxyFields(True)
        c_center_ProxyHost.Focus()
    End Sub

#End Region


#End Region

    Private Sub daldelorCenter__Modify() Handles Me._Modify
        ' Matches the rule in daldelorCenter_oAddNew, so the checkbox is editable only when the
        ' FlightTickets module is enabled.
        Checkbox1.Enabled = EnabledModules.FlightTickets
    End Sub

    Private Sub ShowSmtpLoginBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowSmtpLoginBTN.Click
        ChangeSmtpLoginFields(True)
        center_SmtpUser.Focus()
    End Sub

    Private Sub ChangeSmtpLoginFields(ByVal enable As Boolean)
        l_office_SmtpLogin.Visible = enable
        center_SmtpUser.Visible = enable
        l_office_SmtpPassword.Visible = enable
        center_SmtpPassword.Visible = enable

        ' The reveal button is visible exactly when the SMTP fields are hidden.
        ShowSmtpLoginBTN.Visible = Not enable
    End Sub

    Private Sub BrowseQUALARAPath_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BrowseQUALARAPath.Click
        If FolderBrowserDialog1.ShowDialog = DialogResult.OK Then
            ' Refresh is needed here because the row is changed directly rather than through a
            ' bound control.
            ParentTableCM.Current.item("center_QUALARAFilePath") = FolderBrowserDialog1.SelectedPath
            ParentTableCM.Refresh()
        End If
    End Sub
End Class
