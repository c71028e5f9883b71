' Runs the lifecycle of an insurance policy data form. Initialization binds the policy list to one
' insurer and to manual or automatic products, fills the lookup tables, and attaches two child
' tables: insured persons and addition details. The add, modify, position-change, state-change,
' cancel and save handlers then keep the fields, buttons, additions and error marks in step with
' the current policy. Rows pasted from other forms fill either the current insured person or the
' policy's client, after a paste check has turned away duplicates and persons without a birth
' date. A pending extension id is written to the extended policy inside the save transaction, and
' it is cleared on cancel, on add and after that write.
Imports CaltaVik
Imports System.Data.SqlClient


Partial Public Class daldelorInsurancePolicy
    Inherits CaltaVik.DataForm

#Region " Windows Form Designer generated code "

#End Region

#Region " Fields "

    Private WithEvents AdditionCM As System.Windows.Forms.CurrencyManager

#End Region

#Region " Vars "

#End Region

#Region " Private Sub "

    ''' <summary>
    ''' Clears the header field marks and then the person field marks, so returning to view mode
    ''' leaves no marks from an edit that was turned back.
    ''' </summary>
    Private Sub ClearErrors()
        ErrorProvider.SetError(Me.ins_insprod_UniId, "")
        ErrorProvider.SetError(Me.ins_DateFrom, "")
        ErrorProvider.SetError(Me.c_ins_ClientName, "")
        ErrorProvider.SetError(Me.ins_GeoDateFrom, "")
        ErrorProvider.SetError(Me.ins_CarPlate, "")
        ErrorProvider.SetError(Me.ins_TrafficPutDate, "")
        ErrorProvider.SetError(Me.c_ins_Number, "")
        ErrorProvider.SetError(Me.ins_Price, "")
        ErrorProvider.SetError(Me.ins_PriceBase, "")
        ErrorProvider.SetError(Me.ins_FlightTicketNumber, "")
        ClearDetailErrors()
    End Sub
    ''' <summary>
    ''' Clears only the person fields' marks; a paste into a person calls it on its own, so any
    ''' header marks are kept.
    ''' </summary>
    Private Sub ClearDetailErrors()
        ErrorProvider.SetError(Me.insdet_Name, "")
        ErrorProvider.SetError(Me.insdet_DateOfBirth, "")
        ErrorProvider.SetError(Me.insdet_PostCode, "")
        ErrorProvider.SetError(Me.insdet_Address, "")
    End Sub
    ''' <summary>
    ''' Removes the client-name mark once the row holds a non-empty name, and only while adding or
    ''' modifying; an empty name keeps its mark.
    ''' </summary>
    Private Sub ins_ClientName_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles c_ins_ClientName.Validated
        If Me.FormState = CaltaVik.Enums.FormStates.Modositas Or Me.FormState = CaltaVik.Enums.FormStates.UjFelvitel Then
            If Me.ParentTableCM.Current("ins_ClientName").length > 0 Then
                Me.ErrorProvider.SetError(Me.c_ins_ClientName, "")
            End If
        End If
    End Sub

#End Region

#Region " Private Events "

    ''' <summary>
    ''' Re-runs the position handler so the additions, persons and buttons follow the restored row,
    ''' then drops any pending extension. When an id was saved before the edit, the form goes back
    ''' to that record and the saved id is reset to 0, so a later cancel does not jump again.
    ''' </summary>
    Private Sub daldelorInsurancePolicy__Canceled() Handles Me._Canceled
        daldelorInsurancePolicy__PositonChanged()
        Me.lengthen_uniid = 0

        If _SavedID > 0 Then
            Me.ID = _SavedID
            _SavedID = 0
        End If
    End Sub
    ''' <summary>
    ''' Clears the saved id because the edited row is now kept. Any AfterPolicyModified subscriber
    ''' is given the saved policy's ins_UniId.
    ''' </summary>
    Private Sub daldelorInsurancePolicy__Saved(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.SaveEventArg) Handles Me._Saved
        _SavedID = 0
        If Not IsNothing(AfterPolicyModified) Then
            AfterPolicyModified.Invoke(Me.ParentTableCM.Current("ins_UniId"))
        End If
    End Sub
    Private Sub daldelorInsurancePolicy__InitializeDataForm() Handles Me._InitializeDataForm

        ' The select parameters are set before SetParentDataSource, so the first read already uses
        ' this insurer and mode.
        InsurancePolicyDA.SelectCommand.Parameters("@insco_TechId").Value = insco_TechId
        InsurancePolicyDA.SelectCommand.Parameters("@ins_Manual").Value = manual
        InsurancePolicyDA.SelectCommand.Parameters("@FilterSQL").Value = ""

        ' The three arrays are parallel: each index gives one search column's header, field and
        ' width. The id column gets width 0.
        Dim Header() As String = {"ID", "Sorszám", "Ár", "Vevő neve", "Kiállítás dátuma"}
        Dim Fields() As String = {"ins_UniId", "ins_Number", "ins_Price", "ins_ClientName", "ins_Date"}
        Dim Widths() As Int16 = {0, 100, 100, 100, 100}
        Me.InitSearch(Header, Fields, Widths)
        Me.SetNaviButtons(True, True, True, True, True, True, True)
        ' The list is sorted by ins_Date and filtered to the insurer and mode; for example,
        ' insco_TechId 7 with manual True gives "insprod_insco_TechId=7 AND ins_Manual=1".
        Me.SetParentDataSource(Me.InsurancePolicyDA, "ins_Date", "insprod_insco_TechId=" & insco_TechId.ToString() & " AND ins_Manual=" & IIf(manual, "1", "0"))

        Me.AddAssistantView("SELECT * FROM istInsuranceCompany WHERE insco_SysActive=1 ORDER BY insco_Name", Me.InsurancePolicyDS1.istInsuranceCompany, "--- Üres ---", 3)
        ' Manual mode lists manual products only and tags both price fields "INPUT", the tag
        ' OpenCloseInput works on. Automatic mode lists automatic products and clears those tags.
        If manual Then
            Me.AddAssistantView("SELECT * FROM istInsuranceProduct WHERE insprod_Manual=1 AND insprod_SysActive=1 AND insprod_insco_TechId=" & insco_TechId.ToString() & " ORDER BY insprod_OrderBy", Me.InsurancePolicyDS1.istInsuranceProduct, "--- Üres ---", 4)
            Me.ins_PriceBase.Tag = "INPUT"
            Me.ins_Price.Tag = "INPUT"
        Else
            Me.AddAssistantView("SELECT * FROM istInsuranceProduct WHERE insprod_Auto=1 AND insprod_SysActive=1 AND insprod_insco_TechId=" & insco_TechId.ToString() & " ORDER BY insprod_OrderBy", Me.InsurancePolicyDS1.istInsuranceProduct, "--- Üres ---", 4)
            Me.ins_PriceBase.Tag = ""
            Me.ins_Price.Tag = ""
        End If
        Me.AddAssistantView("SELECT insgeo_UniId, insgeo_Name FROM istInsuranceGeo WHERE insgeo_SysActive=1 AND insgeo_insco_TechId=" & insco_TechId.ToString() & " ORDER BY insgeo_Name", Me.InsurancePolicyDS1.istInsuranceGeo, "", -1)
        Me.AddAssistantView("SELECT country_UniId, country_NameHun FROM istCountry WHERE country_SysActive=1 ORDER BY country_NameHun", Me.InsurancePolicyDS1.istCountry, "--- Üres ---", 1)
        Me.AddAssistantView("SELECT user_UniId, user_TechId, user_Name FROM istUser WHERE user_SysActive=1 ORDER BY user_Name", Me.InsurancePolicyDS1.istUser, "", -1)
        Me.AddAssistantView("SELECT office_UniId, office_TechId, office_Name, office_PostCode, office_City, office_Address FROM istOffice WHERE office_SysActive=1 ORDER BY office_Name", Me.InsurancePolicyDS1.istOffice, "", -1)


        ' Persons are linked to the policy through ins_UniId = insdet_ins_UniId. DetailCM is taken
        ' from the binding context of DetailView, so it follows the same position as the bound
        ' grid.
        Me.AddChildDataSource(Me.InsurancePolicyDS1.istInsuranceDetail, Me.InsuranceDetailDA, "ins_UniId", "insdet_ins_UniId", True)
        Me.DetailCM = DirectCast(Me.BindingContext.Item(Me.DetailView), CurrencyManager)
        ' Mono: the read-only grid of persons, given the focus (a click) on an empty list that takes new rows, edits a row it
        ' hasn't got and fails (an error report); the list takes a new person only as one is added.
        Me.DetailView.AllowNew = False
        ' Mono: the grid, its last person deleted while current, stays past its rows and fails on the next click (error reports,
        ' no person chosen): it is bound again, also before a policy's persons are read (DataForm keeps only the grids it has
        ' read rows or added a first line into; persons also come from a reservation). The handler runs after the list manager's.
        AddHandler Me.DetailView.ListChanged, Sub(s As Object, e As System.ComponentModel.ListChangedEventArgs) KeepOnRows(Me.DetailGrid, Me.DetailView, e)

        ' Addition details use the same key; the position handler reads them to mark the policy's
        ' additions.
        Me.AddChildDataSource(Me.InsurancePolicyDS1.istInsuranceAdditionDetail, Me.InsuranceAdditionDetailDA, "ins_UniId", "insadddet_ins_UniId", True)

        ' Starts with the company-specific fields closed; add and modify call it again with True.
        Me.SetCompanySpecificFields(False)

        Me.SetPageing(10)
    End Sub
    Private Sub daldelorInsurancePolicy__AddNew() Handles Me._AddNew
        ' The date comes from the database server, and its time is cut off by rebuilding the value
        ' from year, month and day, so a server time of 14:35 becomes 00:00 of that same day.
        Dim Today As Date = CType(CaltaVik.Globals.ExecuteScalar("select getdate()", Nothing, False), Date)
        Dim Temp As New Date(Today.Year, Today.Month, Today.Day)
        Today = Temp
        ' New policies hide products with codes 365 and 366. View mode clears this filter, so
        ' existing policies that use those products still show them.
        Me.ProductView.RowFilter = "insprod_Code<>'365' AND insprod_Code<>'366'"

        ' All three dates start on the same day, so a new policy covers a single day until it is
        ' edited.
        Me.ParentTableCM.Current("ins_DateFrom") = Today
        Me.ParentTableCM.Current("ins_DateTo") = Today
        Me.ParentTableCM.Current("ins_Date") = Today
        ' MdiParent is late-bound through CObj, so the main window must expose User_Logged and
        ' OfficeTechId_User, or this fails at run time.
        Me.ParentTableCM.Current("ins_user_TechId") = CObj(Me.MdiParent).User_Logged.TechId
        Me.ParentTableCM.Current("ins_office_TechId") = CObj(Me.MdiParent).OfficeTechId_User
        Me.ParentTableCM.Current("ins_Manual") = Me.manual
        ' The list shows this insurer's policies only (filter on insprod_insco_TechId), so the new
        ' row carries the insurer too and stays in the list when its edit ends on saving.
        Me.ParentTableCM.Current("insprod_insco_TechId") = insco_TechId
        ' Refresh pushes the values written straight into the row out to the bound controls.
        Me.ParentTableCM.Refresh()

        ' A new policy extends none, whichever policy was shown before it.
        Me.lengthen_uniid = 0
        Me.initDetailButtons()
        ' Empties the additions, so none from the previously shown policy stays marked on the new
        ' one.
        Me.InsurancePolicyDS1.istInsuranceAddition.Rows.Clear()

        Me.SetCompanySpecificFields(True)
        Me.SetAdditionalCommandButtons()
        Me.PrintPassangersButton.Enabled = False
    End Sub
    Private Sub daldelorInsurancePolicy__BeforeModify(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me._BeforeModify
        ' A policy that has been printed (ins_PrintCount > 0) cannot be modified: the message is
        ' shown and the edit is cancelled before the Modify handler runs.
        If Me.ParentTableCM.Current("ins_PrintCount") > 0 Then
            MsgBox(Globals.GetMessage(432), MsgBoxStyle.OKOnly Or MsgBoxStyle.Exclamation, Globals.GetMessage(386))
            e.Cancel = True
        End If
    End Sub
    Private Sub daldelorInsurancePolicy__Modify() Handles Me._Modify
        ' An extension policy (non-empty ins_LengthenNumber) has its INPUT- and CONTROL-tagged
        ' fields closed and only ins_DateTo reopened, so only the end date can change. Other
        ' policies get SetClientFields instead.
        If Me.ParentTableCM.Current("ins_LengthenNumber").length > 0 Then
            CaltaVik.Globals.OpenCloseInput(Me, False, "INPUT", "DontControl")
            CaltaVik.Globals.OpenCloseInput(Me, False, "CONTROL", "DontControl")
            Me.ins_DateTo.Enabled = True
        Else
            Me.SetClientFields()
        End If

        Me.initDetailButtons()
        Me.SetCompanySpecificFields(True)
        Me.PrintPassangersButton.Enabled = False
    End Sub
    Private Sub daldelorInsurancePolicy__PositonChanged() Handles Me._PositonChanged
        ' The additions are reloaded first, so the marks below land on the reloaded rows. Each
        ' addition detail is matched to its addition by insadd_UniId and copies its price and head
        ' count over. This is a nested loop, so its cost is details × additions.
        Me.ReloadAdditions()

        Dim AddDetRow As DataRow
        Dim AddRowView As DataRowView
        For Each AddDetRow In Me.InsurancePolicyDS1.istInsuranceAdditionDetail.Rows
            For Each AddRowView In Me.AdditionView
                If AddDetRow.Item("insadddet_insadd_UniId") = AddRowView.Item("insadd_UniId") Then
                    If Not IsDBNull(AddRowView.Item("selected")) Then
                        AddRowView.Item("selected") = True
                    End If
                    AddRowView.Item("price") = AddDetRow.Item("insadddet_Price")
                    AddRowView.Item("headcount") = AddDetRow.Item("insadddet_HeadCount")
                End If
            Next
        Next
        ' The day span is computed after the additions are marked.
        CalculateValidDaySpan()

        ' Calls the person position handler with Nothing arguments, so the person fields and
        ' buttons follow the newly current policy.
        Me.DetailCM_PositionChanged(Nothing, Nothing)
        Me.SetAdditionalCommandButtons()

        Me.UpdateLengthenData()
    End Sub
    Private Sub daldelorInsurancePolicy__FormStateChanged(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.FormStateChangedEventArg) Handles Me._FormStateChanged
        Me.initDetailButtons()

        ' Only view mode is handled here; every state change still refreshes the person buttons.
        Select Case Me.FormState
            Case Enums.FormStates.Megtekintes
                ' Lifts the product filter that adding a policy sets.
                Me.ProductView.RowFilter = ""
                ' Mono leaves the bound box unselected when its list's filter changes: the policy's product is put back.
                Me.ins_insprod_UniId.DataBindings("SelectedValue").ReadValue()

                Me.ClearErrors()
                Me.DetailTabPage.Tag = ""

                Me.SetCompanySpecificFields(False)
                Me.SetAdditionalCommandButtons()

        End Select
    End Sub
    Private Sub daldelorInsurancePolicy__Paste(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.InsertEventArg) Handles Me._Paste
        ' While a person row is being added or modified, the pasted passenger fills that person;
        ' otherwise the paste fills the policy's client.
        If Me.InsuranceDetailState = Enums.FormStates.UjFelvitel Or Me.InsuranceDetailState = Enums.FormStates.Modositas Then
            Me.DetailCM.Current("insdet_pass_TechId") = e.DataRowView.Item("pass_TechId")
            Me.DetailCM.Current("insdet_Name") = e.DataRowView.Item("pass_Name")

            ' The address is chosen in a fixed order: the first non-empty one of Levelezesi_cim,
            ' Szemelyes_cim and Tartozkodasi_cim, else Ismeretlen. A passenger with only a
            ' Tartozkodasi_cim address gets that one.
            Dim AddressType As CaltaVik.Avail.AddressType
            If e.Avail.GetAddress(CaltaVik.Avail.AddressType.Levelezesi_cim).Address.Length > 0 Then
                AddressType = CaltaVik.Avail.AddressType.Levelezesi_cim
            ElseIf e.Avail.GetAddress(CaltaVik.Avail.AddressType.Szemelyes_cim).Address.Length > 0 Then
                AddressType = CaltaVik.Avail.AddressType.Szemelyes_cim
            ElseIf e.Avail.GetAddress(CaltaVik.Avail.AddressType.Tartozkodasi_cim).Address.Length > 0 Then
                AddressType = CaltaVik.Avail.AddressType.Tartozkodasi_cim
            Else
                AddressType = CaltaVik.Avail.AddressType.Ismeretlen
            End If

            Me.DetailCM.Current("insdet_PostCode") = e.Avail.GetAddress(AddressType).PostCode
            Me.DetailCM.Current("insdet_City") = e.Avail.GetAddress(AddressType).City
            Me.DetailCM.Current("insdet_Address") = e.Avail.GetAddress(AddressType).Address
            Me.DetailCM.Current("insdet_country_UniId") = e.Avail.GetAddress(AddressType).Country
            Me.DetailCM.Current("insdet_DateOfBirth") = e.DataRowView.Item("pass_DateOfBirth")

            Me.DetailCM.Current("insdet_MotherName") = e.DataRowView.Item("pass_MotherName")
            Me.DetailCM.Current("insdet_PassportNumber") = e.DataRowView.Item("pass_CertNumber")
            Me.DetailCM.Current("insdet_PassportDate") = e.DataRowView.Item("pass_CertFillOutDate")

            ' The birth date's Validated handler is called directly with Nothing arguments, so its
            ' checks run on the pasted value.
            Me.insdet_DateOfBirth_Validated(Nothing, Nothing)
            Me.SetDetailFields()
            Me.ClearDetailErrors()
        Else
            ' The sender's type name picks the source. A client clears ins_pass_TechId and a
            ' passenger clears ins_client_TechId, so the policy holds one holder id at a time, and
            ' both take the Szekhely address. A sender of any other type changes no data, but the
            ' name mark is still cleared.
            If Sender.GetType.ToString.Equals("Finance.daldelorClient") Then
                Me.ParentTableCM.Current("ins_pass_TechId") = 0
                Me.ParentTableCM.Current("ins_client_TechId") = e.DataRowView("client_TechId")
                Me.ParentTableCM.Current("ins_ClientName") = e.DataRowView("client_Name")
                Me.ParentTableCM.Current("ins_ClientPostCode") = e.Avail.GetAddress(CaltaVik.Avail.AddressType.Szekhely).PostCode
                Me.ParentTableCM.Current("ins_ClientCity") = e.Avail.GetAddress(CaltaVik.Avail.AddressType.Szekhely).City
                Me.ParentTableCM.Current("ins_ClientAddress") = e.Avail.GetAddress(CaltaVik.Avail.AddressType.Szekhely).Address
                Me.ParentTableCM.Current("ins_ClientCountry_UniId") = e.Avail.GetAddress(CaltaVik.Avail.AddressType.Szekhely).Country
                Me.SetClientFields()
            ElseIf Sender.GetType.ToString.Equals("Finance.daldelorPassenger") Then
                Me.ParentTableCM.Current("ins_client_TechId") = 0
                Me.ParentTableCM.Current("ins_pass_TechId") = e.DataRowView("pass_TechId")
                Me.ParentTableCM.Current("ins_ClientName") = e.DataRowView("pass_Name")
                Me.ParentTableCM.Current("ins_ClientPostCode") = e.Avail.GetAddress(CaltaVik.Avail.AddressType.Szekhely).PostCode
                Me.ParentTableCM.Current("ins_ClientCity") = e.Avail.GetAddress(CaltaVik.Avail.AddressType.Szekhely).City
                Me.ParentTableCM.Current("ins_ClientAddress") = e.Avail.GetAddress(CaltaVik.Avail.AddressType.Szekhely).Address
                Me.ParentTableCM.Current("ins_ClientCountry_UniId") = e.Avail.GetAddress(CaltaVik.Avail.AddressType.Szekhely).Country
                Me.SetClientFields()
            End If

            Me.ErrorProvider.SetError(Me.c_ins_ClientName, "")
        End If
    End Sub
    Private Sub daldelorInsurancePolicy__PasteCheck(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.InsertEventArg) Handles Me._PasteCheck
        ' Checks run only while a person row is being added or modified, and setting e.Cancel
        ' stops the paste.
        If Me.InsuranceDetailState = Enums.FormStates.UjFelvitel Or Me.InsuranceDetailState = Enums.FormStates.Modositas Then
            ' Passengers are compared with the current row first, so pasting a row's own passenger
            ' again passes. Any other person already holding that passenger cancels the paste.
            If e.DataRowView("pass_TechId") <> Me.DetailCM.Current("insdet_pass_TechId") Then
                Dim RowView As DataRowView
                For Each RowView In Me.DetailView
                    If RowView("insdet_pass_TechId") = e.DataRowView("pass_TechId") Then
                        MsgBox("Nem vihető fel kétszer ugyanaz az utas.", MsgBoxStyle.OKOnly Or MsgBoxStyle.Exclamation, "Biztosítás hiba")
                        e.Cancel = True
                        Exit For
                    End If
                Next
            End If

            If Not e.Cancel Then
                ' A passenger with no birth date is refused, because the person row's birth date
                ' is filled from it.
                If IsDBNull(e.DataRowView("pass_DateOfBirth")) Then
                    MsgBox(Globals.GetMessage(475), MsgBoxStyle.OKOnly Or MsgBoxStyle.Exclamation, Globals.GetMessage(380))
                    e.Cancel = True
                End If
            End If
        End If
    End Sub
    Private Sub daldelorInsurancePolicy__Saveing(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.SaveEventArg) Handles Me._Saveing
        ' Runs inside the save transaction: the command uses the save's connection and
        ' transaction, so the extended policy's ins_Lengthen flag commits or rolls back together
        ' with the new policy. Resetting lengthen_uniid afterwards keeps a later save from
        ' repeating the update.
        If Me.lengthen_uniid > 0 Then
            Dim LengthenCommand As SqlCommand
            LengthenCommand = e.Transaction.Connection.CreateCommand
            LengthenCommand.Transaction = e.Transaction
            LengthenCommand.CommandText = "UPDATE istInsurancePolicy SET ins_Lengthen=1 WHERE ins_UniId=" & Me.lengthen_uniid.ToString
            LengthenCommand.ExecuteNonQuery()
            Me.lengthen_uniid = 0
        End If
    End Sub

#End Region


End Class
