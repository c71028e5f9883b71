' Lets the user pick which priced, uninvoiced policies of one insurer go onto a single invoice,
' then builds and saves that invoice through a daldelorInsuranceInvoice form. The caller sets
' insco_TechId, ins_Date, ins_UniId and orig_ds before the data form initialises; the init handler
' builds the filter for the policy select, and Load marks policy ins_UniId as the main one and
' narrows the grid to its reservation. NextButton_Click turns every marked row into an invoice
' detail line, fills the header from the main policy and saves, then stamps the invoice id on the
' policies, their cash receipts and the matching rows of orig_ds. PolicyAfterPayed is handed to
' the invoice form and writes the cash receipt back into orig_ds.
Imports System.Data.SqlClient
Imports Finance
Imports CaltaVik.Globals
Public Class daldelorInsuranceInvoiceSelect

    Public Sub New(ByVal formtype As CaltaVik.Enums.FormTypes)
        MyBase.New(0, formtype)

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' Set by the caller before the form initialises: the insurer whose policies are listed, the
    ''' day the list is limited to, and the policy that becomes the main row.
    ''' </summary>
    Public insco_TechId As Integer
    Public ins_Date As Date
    Public ins_UniId As Integer
    ''' <summary>
    ''' The caller's own policy dataset; rows here are updated in place after invoicing and payment
    ''' so the caller's list shows the new invoice and receipt.
    ''' </summary>
    Public orig_ds As DataSet
    Public manual As Boolean = False

    ''' <summary>
    ''' Counts the distinct active reservations reached from the given policies through their
    ''' insurance details and reservation passengers; %INS_FILTER% is replaced by an OR list of
    ''' ins_UniId conditions.
    ''' </summary>
    Const SQL_RESERVATION_FOR_POLICY = _
        "SELECT COUNT(DISTINCT res_TechId)  FROM istReservation, istReservationPassenger, istInsuranceDetail, istInsurancePolicy " & _
        " WHERE   res_SysActive=1" & _
        " AND   respass_res_TechId=res_TechId AND respass_SysActive=1" & _
        " AND   respass_insdet_UniId=insdet_UniId" & _
        " AND   insdet_ins_UniId=ins_UniId" & _
        " AND %INS_FILTER%"

    ''' <summary>
    ''' The policy picked by ins_UniId; it supplies the invoice header and the reservation filter,
    ''' and its "selected" is DBNull so it always counts as marked.
    ''' </summary>
    Private MainPolicyRow As DataRow
    Private frm As daldelorInsuranceInvoice
    Private centerRow As DataRow
    ''' <summary>
    ''' Kept so AllPolicyCB_CheckedChanged can strip this exact text from the filter and append it
    ''' again.
    ''' </summary>
    Private DayWindowSQL As String

    Private Sub daldelorInsuranceInvoiceSelect__InitializeDataForm() Handles Me._InitializeDataForm
        ' The window runs from midnight of ins_Date to the next midnight, so a policy dated 14:30
        ' on that day falls between 00:00 that day (inclusive) and 00:00 the next day (exclusive).
        Dim min_datum As Date = New Date(Me.ins_Date.Year, Me.ins_Date.Month, Me.ins_Date.Day)
        Dim max_datum As Date = min_datum.AddDays(1)
        Dim FilterSQL As String

        ' szurés

        FilterSQL = " AND ins_Price>0 AND insinv_Number IS NULL"
        DayWindowSQL = " AND ins_Date>=" & Date2SqlStr(min_datum) & " AND ins_Date<" & Date2SqlStr(max_datum)
        ' The day window is appended last, which lets the checkbox handler remove and re-add it as
        ' a suffix.
        If Not AllPolicyCB.Checked Then
            FilterSQL &= DayWindowSQL
        End If

        Me.InsurancePolicyDA.SelectCommand.Parameters("@MaxRowsInPage").Value = 0
        Me.InsurancePolicyDA.SelectCommand.Parameters("@CurrentPage").Value = 0
        Me.InsurancePolicyDA.SelectCommand.Parameters("@insco_TechId").Value = insco_TechId
        Me.InsurancePolicyDA.SelectCommand.Parameters("@ins_Manual").Value = -1
        Me.InsurancePolicyDA.SelectCommand.Parameters("@FilterSQL").Value = FilterSQL

        SetNaviButtons(True, False, False, False, False, False, True)
        ' Mono: the grid, editing the tick of a row it hasn't got, fails when its rows come and then keeps its
        ' first row (only the first tick could be set by mouse); it is bound once they are in (SelectDefaultPolicy).
        DataGrid1.DataSource = Nothing
        SetParentDataSource(Me.InsurancePolicyDA, "ins_Number", "insprod_insco_TechId=" & Me.insco_TechId.ToString & " AND ins_insinv_UniId=0 AND ins_Date>=" & Date2SqlStr(min_datum) & " AND ins_Date<" & Date2SqlStr(max_datum))

        ' Takes the first active center row; its flag decides in NextButton_Click whether the main
        ' passenger's name is added to each line name.
        centerRow = ExecuteReader("SELECT center_InsuranceInvoicePassengerName FROM istCenter WHERE center_SysActive=1", Me.Connection, Nothing, False, Nothing, -1).Rows(0)

    End Sub

    Private Sub BackButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackButton.Click
        Me.Close()
    End Sub

    Private Sub daldelorInsuranceInvoiceSelect_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Runs after initialisation, so the policy table is already filled when the main row is
        ' looked up.
        SelectDefaultPolicy()
    End Sub

    Private Sub NextButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NextButton.Click
        Dim price As Double = 0
        ' Every row that is either the main policy (selected DBNull) or ticked becomes one detail
        ' line at amount 1 with the policy's price.
        frm = New daldelorInsuranceInvoice("invoice:" & insco_TechId.ToString, 0, CaltaVik.Enums.FormTypes.BrowseOnly)
        frm.PolicyAfterPayed = New Finance.daldelorInsuranceInvoice.PolicyAfterPayedDelegate(AddressOf PolicyAfterPayed)
        MdiParent.formbirth(frm, Me)
        frm.NavigatorEvents(New CaltaVik.EventArgs.NavigatorEventTypeEventArg(CaltaVik.Enums.NavigatorEventTypes.Click, CaltaVik.Enums.NavigatorButtons.AddNew))

        Dim row As DataRow
        For Each row In Me.InsurancePolicyDS1.isvInsurancePolicy
            ' DBNull marks the main policy, so it is included even though its tick cannot be
            ' edited.
            If IsDBNull(row.Item("selected")) OrElse CBool(row.Item("selected")) Then
                Me.frm.DetailCM.AddNew()
                With Me.frm.DetailCM
                    .Current.Item("insinvdet_InsNumber") = row.Item("ins_Number")
                    .Current.Item("insinvdet_Price") = row.Item("ins_Price")
                    .Current.Item("insinvdet_Amount") = 1
                    ' Product 63 gets the first name, every other product the second.
                    .Current.Item("insinvdet_Name") = IIf(row.Item("ins_insprod_UniId") = 63, "Repülőjegy biztosítás", "Utasbiztosítás")
                    If Me.centerRow.Item("center_InsuranceInvoicePassengerName") Then
                        .Current.Item("insinvdet_Name") += " " + row("mainpassanger")
                    End If
                    .Current.Item("insinvdet_ins_UniId") = row.Item("ins_UniId")
                End With
                ' The running total of each line's price, as computed by the invoice form, becomes
                ' insinv_Price on the header.
                price += Me.frm.CalculateDetailPrice()
                Me.frm.DetailCM.EndCurrentEdit()
            End If
        Next
        With Me.frm.ParentTableCM
            ' Client, dates, user and office come from the main policy alone, even when other
            ' policies are marked.
            .Current.Item("insinv_Name") = Me.MainPolicyRow.Item("ins_ClientName")
            .Current.Item("insinv_PostCode") = Me.MainPolicyRow.Item("ins_ClientPostCode")
            .Current.Item("insinv_City") = Me.MainPolicyRow.Item("ins_ClientCity")
            .Current.Item("insinv_Address") = Me.MainPolicyRow.Item("ins_ClientAddress")
            .Current.Item("insinv_country_UniId") = Me.MainPolicyRow.Item("ins_ClientCountry_UniId")
            .Current.Item("insinv_DeadlineDate") = Me.MainPolicyRow.Item("ins_Date")
            .Current.Item("insinv_PaymentDate") = System.DBNull.Value
            .Current.Item("insinv_FulfilmentDateFrom") = Me.MainPolicyRow.Item("ins_Date")
            .Current.Item("insinv_FulfilmentDateTo") = Me.MainPolicyRow.Item("ins_Date")
            .Current.Item("insinv_user_TechId") = Me.MainPolicyRow.Item("ins_user_TechId")
            .Current.Item("insinv_office_TechId") = Me.MainPolicyRow.Item("ins_office_TechId")
            .Current.Item("insinv_payment_UniId") = 1 '1=készpénz
            .Current.Item("insinv_insco_TechId") = Me.insco_TechId
            .Current.Item("insinv_Price") = price
            ' A main policy with no reservation stores 0 rather than null in insinv_res_TechId.
            If IsDBNull(Me.MainPolicyRow.Item("res_TechId")) Then
                .Current.Item("insinv_res_TechId") = 0
            Else
                .Current.Item("insinv_res_TechId") = Me.MainPolicyRow.Item("res_TechId")
            End If
        End With
        Me.frm.ParentTableCM.Refresh()
        ' The check is switched off only around this one Save click and switched back on straight
        ' after.
        Me.frm.AllSaveCheckDisabled = True
        Me.frm.NavigatorEvents(New CaltaVik.EventArgs.NavigatorEventTypeEventArg(CaltaVik.Enums.NavigatorEventTypes.Click, CaltaVik.Enums.NavigatorButtons.Save))
        Me.frm.AllSaveCheckDisabled = False

        ' inform refreshing the insp. dataset

        If Me.frm.ParentTableCM.Position > -1 Then
            For Each row In Me.InsurancePolicyDS1.isvInsurancePolicy
                If IsDBNull(row.Item("selected")) OrElse CBool(row.Item("selected")) Then
                    Try
                        ExecuteNonQurey("UPDATE istInsurancePolicy SET ins_insinv_UniId=" & Me.frm.ParentTableCM.Current.Item("insinv_UniId").ToString() & " WHERE ins_UniId=" & row.Item("ins_UniId").ToString(), Nothing, False)
                        ' Only a receipt not yet tied to an invoice (cashrec_insinv_UniId=0) is
                        ' linked, so a receipt already on another invoice keeps its link.
                        ExecuteNonQurey("UPDATE istCashReceipt SET cashrec_insinv_UniId=" & Me.frm.ParentTableCM.Current.Item("insinv_UniId").ToString() & " WHERE cashrec_insinv_UniId=0 AND cashrec_UniId=" & row.Item("ins_cashrec_UniId").ToString(), Nothing, False)
                        ' A policy missing from orig_ds makes the index throw, and that row's
                        ' orig_ds update is skipped while the database updates above still stand.
                        Dim inst_row As DataRow = Me.orig_ds.Tables("isvInsurancePolicy").Select("ins_UniId=" & row.Item("ins_UniId").ToString())(0)
                        inst_row("ins_insinv_UniId") = Me.frm.ParentTableCM.Current.Item("insinv_UniId")
                        inst_row("insinv_Number") = Me.frm.ParentTableCM.Current.Item("insinv_Number")
                    Catch ex As IndexOutOfRangeException

                    End Try
                End If
                ' Accepting changes keeps the edits to orig_ds from showing as pending changes to
                ' the caller.
                Me.orig_ds.AcceptChanges()
            Next
        Else
            MsgBox("A számla készítése során hiba lépett fel.", MsgBoxStyle.Exclamation, "Számlakészítés")
        End If

        Me.frm.daldelorInsuranceInvoice__PositonChanged()
    End Sub

    ''' <summary>
    ''' Called back by the invoice form after payment; the receipt number is read once and copied to
    ''' each marked policy's row in orig_ds.
    ''' </summary>
    Private Sub PolicyAfterPayed(ByVal cashrec_uniid As Integer, ByVal inv_uniid As Integer, ByVal CurrencyRate As Decimal)
        Dim row As DataRow

        Dim cashrec_Number As String = CStr(ExecuteScalar("SELECT cashrec_Number FROM istCashReceipt WHERE cashrec_UniId=" & cashrec_uniid.ToString, Nothing, False))
        For Each row In Me.InsurancePolicyDS1.isvInsurancePolicy
            If IsDBNull(row.Item("selected")) OrElse CBool(row.Item("selected")) Then
                ' inform refreshing the insp. dataset
                Try
                    Dim inst_row As DataRow = Me.orig_ds.Tables("isvInsurancePolicy").Select("ins_UniId=" & row.Item("ins_UniId").ToString())(0)
                    ' Only a policy with no receipt yet (0) gets the new one, so an existing
                    ' receipt link is left alone.
                    If inst_row.Item("ins_cashrec_UniId") = 0 Then
                        inst_row("ins_cashrec_UniId") = cashrec_uniid
                        inst_row("cashrec_Number") = cashrec_Number
                    End If
                Catch ex As IndexOutOfRangeException

                End Try
            End If
            Me.orig_ds.AcceptChanges()
        Next
    End Sub

    Private Sub daldelorInsuranceInvoiceSelect__Refresh(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.InsertEventArg) Handles Me._Refresh

        ' Every _Refresh is cancelled; in this class the list is reloaded only through
        ' AllPolicyCB_CheckedChanged.
        e.Cancel = True


    End Sub

    Private Sub DataGrid1_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGrid1.CurrentCellChanged
        ' The main policy's row (selected DBNull) has a read-only tick, so it cannot be taken off
        ' the invoice.
        DataGridBoolColumn1.ReadOnly = IsDBNull(Me.ParentView(Me.DataGrid1.CurrentRowIndex).Item("selected"))
    End Sub

    Private Sub AllPolicyCB_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles AllPolicyCB.CheckedChanged
        DataGrid1.DataSource = Nothing
        ' The select's day window goes while "Összes" is ticked and comes back with the tick off.
        With Me.InsurancePolicyDA.SelectCommand.Parameters("@FilterSQL")
            ' Removing DayWindowSQL and appending it only when unticked means repeated toggling
            ' never duplicates the window.
            .Value = Replace(.Value, DayWindowSQL, "") & IIf(AllPolicyCB.Checked, "", DayWindowSQL)
        End With
        Reload_ParentTable()
        ' Reloading replaces the rows, so the main policy is looked up and marked again.
        SelectDefaultPolicy()
    End Sub

    Private Sub SelectDefaultPolicy()
        ' The policy ins_UniId must be among the loaded rows, or indexing the empty result throws.
        Me.MainPolicyRow = Me.InsurancePolicyDS1.isvInsurancePolicy.Select("ins_UniId=" & Me.ins_UniId.ToString)(0)
        Me.MainPolicyRow.Item("selected") = System.DBNull.Value

        If IsDBNull(Me.MainPolicyRow.Item("res_TechId")) Then
            ' Only policies of the same reservation, or all policies without one, are shown beside
            ' the main policy.
            Me.ParentView.RowFilter = "res_TechId IS NULL"
            Me.DataGrid1.CaptionText = ""
        Else
            Me.ParentView.RowFilter = "res_TechId=" & CType(Me.MainPolicyRow.Item("res_TechId"), Integer).ToString
            Me.DataGrid1.CaptionText = "Foglalási szám: " & CType(Me.MainPolicyRow.Item("res_Number"), String)
        End If
        ' Mono: a bound grid edits the tick of its first row, and once the filter has moved another row there it
        ' writes that tick into it (the policy in hand lost its mark); it is bound over the marked, filtered rows.
        DataGrid1.DataSource = ParentView
        ' Passing Nothing is enough because the handler reads only the grid's current row.
        Me.DataGrid1_CurrentCellChanged(Me, Nothing)

    End Sub

    ''' <summary>
    ''' True when the marked policies belong to at most one reservation; policies without a
    ''' reservation are not counted.
    ''' </summary>
    Private Function CheckReservationConsistency() As Boolean
        Dim row As DataRow
        Dim where As String = "("
        For Each row In Me.InsurancePolicyDS1.isvInsurancePolicy
            If IsDBNull(row.Item("selected")) OrElse CBool(row.Item("selected")) Then
                where &= "ins_UniId=" & CType(row("ins_UniId"), Integer).ToString & " OR "
            End If
        Next
        ' Cuts the trailing " OR " (4 characters), so at least one row must be marked; two marked
        ' rows 5 and 9 give "(ins_UniId=5 OR ins_UniId=9)".
        where = where.Substring(0, where.Length - 4) & ")"
        Dim cnt As Integer = CType(ExecuteScalar(SQL_RESERVATION_FOR_POLICY.Replace("%INS_FILTER%", where), Me.Connection, False), Integer)
        Return cnt <= 1
    End Function


End Class
