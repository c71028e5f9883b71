' Runs the financial side of cancelling a reservation in a Windows form. The constructor loads the
' active currencies. Load reads the center settings, the cash registers, the payment modes, the
' existing invoices and the paid amounts, then sets which options are enabled and checked.
' SetViews and SetValuta keep the register list and the converted amounts in step with the chosen
' payment mode and register. OKBTN_Click reverses the selected invoices, writes refund and penalty
' cash receipts, removes token links and re-issues tokens through StornoTokens. Every SQL
' statement is a text template whose placeholders are filled with String.Replace and then passed
' to ExecuteScalar, ExecuteReader or ExecuteNonQurey.
Imports System.Data.SqlClient
Imports System.Security.Cryptography
Imports CaltaVik.Globals

Public Class daldelorReservationStornoFinance

    ''' <summary>
    ''' The %RES_TECHID% and %INSINV_UNIID% markers are filled textually before execution. The
    ''' Storno=0 filter limits these queries to insurance invoices that are still open for the
    ''' reservation.
    ''' </summary>
    Private Const SQL_INSURANCE_INVOICE As String = "SELECT insinv_UniId FROM istInsuranceInvoice WHERE insinv_Storno=0 AND insinv_res_TechId=%RES_TECHID%"
    Private Const SQL_INSURANCE_INVOICE_COUNT As String = "SELECT ISNULL(COUNT(*),0) FROM istInsuranceInvoice WHERE insinv_Storno=0 AND insinv_res_TechId=%RES_TECHID%"
    ''' <summary>
    ''' Run once for each open insurance invoice in StornoInsuranceInvoice. The id it returns is
    ''' written into the new cash receipts as their cashrec_insinv_UniId.
    ''' </summary>
    Private Const SQL_INSURANCE_INVOICE_STORNO As String = "EXEC [dbo].[istInsuranceInvoiceSP_Delete] @Original_insinv_UniId=%INSINV_UNIID%"
    ''' <summary>
    ''' Selects only active, non-storno receipts linked to one insurance invoice.
    ''' StornoInsuranceInvoice copies the amounts and texts of each row into a new receipt.
    ''' </summary>
    Private Const SQL_INSURANCE_INVOICE_CASHREC As String = "SELECT * FROM istCashReceipt WHERE cashrec_insinv_UniId=%INSINV_UNIID% AND cashrec_Storno=0 AND cashrec_SysActive=1"
    Private Const SQL_INSURANCE_INVOICE_CASHREC_STORNO As String = "EXEC [dbo].[istCashReceiptSP_Duplicate] @cashrec_UniId=%CASHREC_UNIID%, @negative=1, @set='cashrec_insinv_UniId=%INSINV_UNIID%'"
    ''' <summary>
    ''' Joins receipts booked in type-3 registers to token details by token number, and those
    ''' details to their token. The ORDER BY on tokendet_token_UniId keeps each token's rows
    ''' together, and the grouping loop in StornoTokens depends on that.
    ''' </summary>
    Private Const SQL_TOKEN As String = "SELECT " & _
                                             " istCashreceipt.*, istTokenDetail.*, istToken.*" & _
                                      " FROM " & _
                                             " istCashreceipt, istCashregister, istTokenDetail, istToken" & _
                                      " WHERE " & _
                                             " cashrec_cashreg_UniId=cashreg_UniId AND " & _
                                             " cashreg_cashregtype_UniId=3 AND " & _
                                             "  cashrec_res_TechId=%RES_TECHID% AND " & _
                                             "  cashrec_TokenNumber=tokendet_Number AND " & _
                                             "  tokendet_token_UniId=token_UniId " & _
                                      " ORDER BY " & _
                                             " tokendet_token_UniId"
    Private Const SQL_TOKEN_INVOICE As String = "EXEC [dbo].[istGenerateTokenInvoiceSP]" & _
                                           "    @token_UniId=0," & _
                                           "   @office_UniId=0," & _
                                           "   @user_UniId=0," & _
                                           "   @center_UniId=0," & _
                                           "   @inv_invtype_UniId=0," & _
                                           "   @inv_Price=0"
    Private Const SQL_TOKEN_RECEIPT As String = "EXEC [dbo].[istGenerateTokenReceiptSP]" & _
                                           "    @token_UniId=0," & _
                                           "   @CashIn_UniId=0," & _
                                           "   @OfficeTechID_Client=0," & _
                                           "   @User_View_TechId=0," & _
                                           "   @token_inv_UniId=0," & _
                                           "   @token_Name=''," & _
                                           "   @SumPrice=0"
    ''' <summary>
    ''' StornoTokens fills this template by replacing the exact "=0", "=NULL" and "=''" fragments of
    ''' the token id, office, price, validity and code parameters. The other parameters keep the
    ''' defaults written here.
    ''' </summary>
    Private Const SQL_TOKENDET_INSERT As String = "EXEC [dbo].[istTokenDetailSP_Insert]" & _
                                            " " & vbTab & "@tokendet_token_UniId=0," & _
                                                "   @tokendet_office_TechId=0," & _
                                                "   @tokendet_Number=''," & _
                                                "   @tokendet_Price=0," & _
                                                "   @tokendet_Sheet=''," & _
                                                "   @tokendet_Validity=NULL," & _
                                                "   @tokendet_ReservationNumber=''," & _
                                                "   @tokendet_PayDate=NULL," & _
                                                "   @tokendet_tokenstat_UniId=0," & _
                                                "   @tokendet_Comment=''," & _
                                                "   @tokendet_Code=''"
    ''' <summary>
    ''' Selects open invoices of type 4 for the reservation. SQL_OPPRESS_COUNT below decides whether
    ''' the OppressStorno option is enabled, and OKBTN_Click walks this result.
    ''' </summary>
    Private Const SQL_OPPRESS_SELECT As String = "SELECT inv_UniId FROM istInvoice WHERE inv_inv_UniId_Storno=0 AND inv_invtype_UniId=4 AND inv_res_TechId=%RES_TECHID%"
    Private Const SQL_OPPRESS_COUNT As String = "SELECT ISNULL(COUNT(*),0) FROM istInvoice WHERE inv_inv_UniId_Storno=0 AND inv_invtype_UniId=4 AND inv_res_TechId=%RES_TECHID%"
    ''' <summary>
    ''' The four %...% markers are replaced with the invoice id and the user, office and center
    ''' UniIds before each call in OKBTN_Click.
    ''' </summary>
    Private Const SQL_OPPRESS_STORNO As String = "EXEC istInvoiceSP_Delete %INV_UNIID%, %INV_USER_UNIID%, %INV_OFFICE_UNIID%, %INV_CENTER_UNIID%, 0"
    ''' <summary>
    ''' Each &lt;...&gt; placeholder occurs once. OKBTN_Click first fills the office, user,
    ''' reservation and position markers, and then each receipt fills the rest. Because Replace
    ''' consumes a marker, a second Replace for the same marker has no effect, so the first branch
    ''' that fills it wins.
    ''' </summary>
    Private Const SP_STRING_TEMPLATE As String = "EXEC istCashReceiptSP_Insert" & _
                                     " @cashrec_SysActive=1," & _
                                     "@cashrec_cashreg_UniId=<cashrec_cashreg_UniId>," & _
                                     "@cashrec_office_TechId=<OfficeTechId>," & _
                                     "@cashrec_user_TechId=<UserTechId>," & _
                                     "@cashrec_res_TechId=<ReservationTechId>," & _
                                     "@cashrec_inv_UniId=0," & _
                                     "@cashrec_supp_UniId=0," & _
                                     "@cashrec_insinv_UniId=0," & _
                                     "@cashrec_tokentype_TechId=0," & _
                                     "@cashrec_Number=''," & _
                                     "@cashrec_Date=NULL," & _
                                     "@cashrec_Name='<cashrec_Name>'," & _
                                     "@cashrec_curr_UniId=<cashrec_curr_UniId>," & _
                                     "@cashrec_PriceSum=<cashrec_PriceSum>," & _
                                     "@cashrec_PricePayed=<cashrec_PricePayed>," & _
                                     "@cashrec_PriceBase=<cashrec_PriceBase>," & _
                                     "@cashrec_PriceSumHUF=<cashrec_PriceSumHUF>," & _
                                     "@cashrec_Item1='<cashrec_Item1>'," & _
                                     "@cashrec_Item2=''," & _
                                     "@cashrec_Item3=''," & _
                                     "@cashrec_Price1=<cashrec_Price1>," & _
                                     "@cashrec_Price2=0," & _
                                     "@cashrec_Price3=0," & _
                                     "@cashrec_PriceHUF1=<cashrec_PriceHUF1>," & _
                                     "@cashrec_PriceHUF2=0," & _
                                     "@cashrec_PriceHUF3=0," & _
                                     "@cashrec_pretence_UniId=0," & _
                                     "@cashrec_Printed=0," & _
                                     "@cashrec_Storno=0," & _
                                     "@cashrec_TransNumber=''," & _
                                     "@cashrec_BankAccountNumber=''," & _
                                     "@cashrec_TokenNumber=''," & _
                                     "@cashrec_TokenMemberNumber=''," & _
                                     "@cashrec_Delivered=0," & _
                                     "@cashrec_DeliveredDate=NULL," & _
                                     "@cashrec_PositionNumber='<PositionNumber>'," & _
                                     "@cashrec_TokenCardNumber=''," & _
                                     "@cashrec_TokenLicenseNumber=''," & _
                                     "@cashrec_BankReceiptNumber=''," & _
                                     "@cashrec_BankReceiptDate=NULL," & _
                                     "@cashrec_Comment=''"

    ''' <summary>
    ''' Holds the active currencies. The reservation currency combo is bound to it directly, and the
    ''' register currency combo is bound through CurrencyView.
    ''' </summary>
    Dim CurrencyTable As New DataTable("istCurrency")
    Dim PaymentModeTable As New DataTable("istPaymentMode")
    ''' <summary>
    ''' Filled in Load from the user's or office's type-1 registers plus the center's other
    ''' registers. SetValuta and OKBTN_Click look up register currency and direction in it by
    ''' cashreg_UniId.
    ''' </summary>
    Dim CashRegisterTable As New DataTable("daldelorCashRegister")
    Dim UserTechId, OfficeTechId, ReservationTechId, CenterTechId As Integer
    ''' <summary>
    ''' Amounts converted through currency id 1 and rounded to whole numbers. They are set by
    ''' SetValuta and read by OKBTN_Click as the cashrec_PriceSumHUF and cashrec_PriceHUF1 values
    ''' when neither currency is 1.
    ''' </summary>
    Dim PriceHUFPaid, PriceHUFPenalty As Decimal
    ''' <summary>
    ''' The id returned by the penalty invoice procedure. The penalty cash receipt is linked to it
    ''' afterwards.
    ''' </summary>
    Dim inv_UniId As Integer
    ''' <summary>
    ''' Counts of open invoices per type, read in Load to enable the options. Payment holds the
    ''' payment mode of the first open invoice.
    ''' </summary>
    Dim InvoiceNr, AdvanceInvoiceNr, PayReqNr, Payment, InsuranceInvoiceNr, OppressNr As Integer
    Dim CashRegisterView As New DataView
    Dim CurrencyView As New DataView
    ''' <summary>
    ''' Stays False until Load has bound and filtered every list. The SelectedValueChanged handlers
    ''' check it, because binding a combo's DataSource raises those events before the views and
    ''' registers are ready.
    ''' </summary>
    Dim Mehet As Boolean = False
    ''' <summary>
    ''' The net amount in type-4 registers that is not linked to insurance, computed in Load. When
    ''' CreditCardOut is checked, it is subtracted from the refund.
    ''' </summary>
    Dim PayedCreditCard As Double
    ''' <summary>
    ''' The net insurance-linked amount already taken. Load subtracts it from res_Paid, because
    ''' insurance receipts are reversed separately by StornoInsuranceInvoice.
    ''' </summary>
    Dim PayedInsuranceInvoice As Double
    ''' <summary>
    ''' Row of the active center, read once in Load. It supplies center_UniId and the flags that
    ''' allow invoice reversal and mandatory printing.
    ''' </summary>
    Dim CenterRow As DataRow

    ''' <summary>
    ''' The ids are stored before InitializeComponent so that every later step uses the caller's
    ''' user, office, center and reservation. The combos are bound only after InitializeComponent
    ''' has created them.
    ''' </summary>
    Public Sub New(ByVal UserTechId As Integer, ByVal OfficeTechId As Integer, ByVal CenterTechId As Integer, ByVal ReservationTechId As Integer, ByVal stornoPrice As Double)

        Me.UserTechId = UserTechId
        Me.OfficeTechId = OfficeTechId
        Me.ReservationTechId = ReservationTechId
        Me.CenterTechId = CenterTechId

        InitializeComponent()

        ExecuteReader("SELECT curr_UniId, curr_Name FROM istCurrency WHERE curr_sysactive=1", Nothing, CurrencyTable, False, Nothing, -1)
        CurrencyView.Table = CurrencyTable

        n_res_curr_UniId.DataSource = CurrencyTable
        n_res_curr_UniId.DisplayMember = "curr_Name"
        n_res_curr_UniId.ValueMember = "curr_UniId"

        ' Bound through a DataView rather than the same DataTable. This gives the two currency
        ' combos separate binding positions, so choosing one does not move the other.
        cashreg_curr_UniId.DataSource = CurrencyView
        cashreg_curr_UniId.DisplayMember = "curr_Name"
        cashreg_curr_UniId.ValueMember = "curr_UniId"

        Me.stornoPrice = stornoPrice

    End Sub

    ''' <summary>
    ''' Load order matters. The registers and payment modes must exist before SetViews filters them,
    ''' a register must be chosen before SetValuta reads its currency, and Mehet is raised only
    ''' after that.
    ''' </summary>
    Private Sub daldelorReservationStornoFinance_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Pénztárak feltöltése
        Dim filterstr As String = ""

        Dim PayedReservationStorno As Double
        Dim PayedReservationStornoInvoice As Double

        LoadMessages("daldelorReservationStornoFinance", Nothing)

        ' Rows(0) takes the first active center. The columns read here drive the enabling of the
        ' invoice options and the final print reminder.
        CenterRow = ExecuteReader("SELECT " & _
                                        "center_UniId, " & _
                                        "center_ReservationStornoInvoice, " & _
                                        "center_ReservationStornoInvoiceAdvance, " & _
                                        "center_InvoiceMustPrint " & _
                                  "FROM " & _
                                        "istCenter " & _
                                  "WHERE " & _
                                        "center_SysActive=1", Nothing, Nothing, False, Nothing, -1).Rows(0)

        ' The user's own type-1 registers are preferred. If there are none, the office's type-1
        ' registers are loaded instead. In both cases the center's registers of other types are
        ' added.
        ExecuteReader("SELECT cashreg_UniId, cashreg_Name, cashreg_cashregtype_UniId, cashreg_InOut, cashreg_curr_UniId FROM istCashRegister WHERE cashreg_cashregtype_UniId=1 AND cashreg_user_TechId=" & UserTechId.ToString, Nothing, CashRegisterTable, False, Nothing, -1)

        If CashRegisterTable.Rows.Count = 0 Then
            ExecuteReader("SELECT cashreg_UniId, cashreg_Name, cashreg_cashregtype_UniId, cashreg_InOut, cashreg_InOut, cashreg_curr_UniId FROM istCashRegister WHERE cashreg_cashregtype_UniId=1 AND cashreg_office_TechId=" & OfficeTechId.ToString, Nothing, CashRegisterTable, False, Nothing, -1)
            ExecuteReader("SELECT cashreg_UniId, cashreg_Name, cashreg_cashregtype_UniId, cashreg_InOut, cashreg_InOut, cashreg_curr_UniId FROM istCashRegister WHERE cashreg_cashregtype_UniId<>1 AND cashreg_center_TechId=" & CenterTechId.ToString, Nothing, CashRegisterTable, False, Nothing, -1)
        Else
            Dim BankCash As New DataTable
            ' The center's non-type-1 registers are read into a separate table and imported row by
            ' row, so that they are added to the user's registers already in CashRegisterTable.
            ExecuteReader("SELECT cashreg_UniId, cashreg_Name, cashreg_cashregtype_UniId, cashreg_InOut, cashreg_curr_UniId FROM istCashRegister WHERE cashreg_cashregtype_UniId<>1 AND cashreg_center_TechId=" & CenterTechId.ToString, Nothing, BankCash, False, Nothing, -1)
            If BankCash.Rows.Count > 0 Then
                Dim t As Int16
                For t = 0 To BankCash.Rows.Count - 1
                    CashRegisterTable.ImportRow(BankCash.Rows(t))
                Next
            Else
                MsgBox("Nincsenek pénztárak beállítva!", MsgBoxStyle.Exclamation, "Hiba")
            End If
        End If

        ' GetPaymodeFilter builds a condition from the loaded registers. The query also limits the
        ' payment modes to ids 1 and 2, which are the only cases SetViews distinguishes.
        filterstr = GetPaymodeFilter(CashRegisterTable)

        ExecuteReader("SELECT paymode_UniId, paymode_NameHun FROM istPaymentMode WHERE (" & filterstr & ") AND (paymode_UniId=1 OR paymode_UniId=2)", Nothing, PaymentModeTable, False, Nothing, -1)

        ' Sums cashrec_PriceBase over non-storno receipts in type-4 registers that are not tied to
        ' an insurance invoice. InOut=1 gives the amount taken in, and the next query gives the
        ' amount paid out with InOut=0. SUM yields NULL when nothing matches, so the result is
        ' passed through DBNull2Zero before conversion.
        PayedReservationStorno = Convert.ToDouble(DBNull2Zero(ExecuteScalar("SELECT SUM(cashrec_PriceBase) FROM istCashReceipt, istCashRegister WHERE cashrec_insinv_UniId=0 AND cashreg_cashregtype_UniId=4 AND cashreg_InOut=1 AND cashrec_cashreg_UniId=cashreg_UniId AND cashrec_storno=0 AND cashrec_res_TechId=" & ReservationTechId.ToString, Nothing, False)))
        PayedReservationStornoInvoice = Convert.ToDouble(DBNull2Zero(ExecuteScalar("SELECT SUM(cashrec_PriceBase) FROM istCashReceipt, istCashRegister WHERE cashrec_insinv_UniId=0 AND cashreg_cashregtype_UniId=4 AND cashreg_InOut=0 AND cashrec_cashreg_UniId=cashreg_UniId AND cashrec_storno=0 AND cashrec_res_TechId=" & ReservationTechId.ToString, Nothing, False)))

        ' For example, 300 taken in and 100 paid out leave 200. The credit-card refund option is
        ' offered only when this balance is not zero.
        PayedCreditCard = PayedReservationStorno - PayedReservationStornoInvoice

        CreditCardOut.Enabled = (PayedCreditCard <> 0)

        Dim PayedInsurance, PayedInsuranceStorno As Double

        ' Unlike the type-4 sums, these sums cover receipts linked to any insurance invoice in any
        ' register type. The same in-minus-out rule gives the net insurance amount.
        PayedInsurance = Convert.ToDouble(DBNull2Zero(ExecuteScalar("SELECT SUM(cashrec_PriceBase) FROM istCashReceipt, istCashRegister WHERE cashrec_insinv_UniId>0 AND cashreg_InOut=1 AND cashrec_cashreg_UniId=cashreg_UniId AND cashrec_storno=0 AND cashrec_res_TechId=" & ReservationTechId.ToString, Nothing, False)))
        PayedInsuranceStorno = Convert.ToDouble(DBNull2Zero(ExecuteScalar("SELECT SUM(cashrec_PriceBase) FROM istCashReceipt, istCashRegister WHERE cashrec_insinv_UniId>0 AND cashreg_InOut=0 AND cashrec_cashreg_UniId=cashreg_UniId AND cashrec_storno=0 AND cashrec_res_TechId=" & ReservationTechId.ToString, Nothing, False)))

        PayedInsuranceInvoice = PayedInsurance - PayedInsuranceStorno
        ' Removes the insurance share from the refundable amount. For example, a paid amount of
        ' 500 with 120 insurance gives 380. The 120 is shown separately in PaidInsurance.
        res_Paid.Value -= PayedInsuranceInvoice
        PaidInsurance.Value = PayedInsuranceInvoice

        CashRegisterView.Table = CashRegisterTable
        PaymentMode.DataSource = PaymentModeTable
        PaymentMode.DisplayMember = "paymode_NameHun"
        PaymentMode.ValueMember = "paymode_UniId"

        CashRegister.DataSource = CashRegisterView
        CashRegister.DisplayMember = "cashreg_Name"
        CashRegister.ValueMember = "cashreg_UniId"

        ' The counts use ISNULL(COUNT(*),0), so each count is 0 when the reservation has no open
        ' invoice of that type. The option for that type then stays disabled.
        InvoiceNr = ExecuteScalar("SELECT ISNULL(COUNT(*),0) FROM istInvoice WHERE inv_inv_UniId_Storno=0 AND inv_invtype_UniId=1 AND inv_res_TechId=" & ReservationTechId.ToString, Nothing, False)
        AdvanceInvoiceNr = ExecuteScalar("SELECT ISNULL(COUNT(*),0) FROM istInvoice WHERE inv_inv_UniId_Storno=0 AND inv_invtype_UniId=2 AND inv_res_TechId=" & ReservationTechId.ToString, Nothing, False)
        PayReqNr = ExecuteScalar("SELECT ISNULL(COUNT(*),0) FROM istInvoice WHERE inv_inv_UniId_Storno=0 AND inv_invtype_UniId=3 AND inv_res_TechId=" & ReservationTechId.ToString, Nothing, False)
        InsuranceInvoiceNr = ExecuteScalar(SQL_INSURANCE_INVOICE_COUNT.Replace("%RES_TECHID%", ReservationTechId.ToString), Nothing, False)
        OppressNr = ExecuteScalar(SQL_OPPRESS_COUNT.Replace("%RES_TECHID%", ReservationTechId.ToString), Nothing, False)


        ' Reversal of ordinary, advance and payment request invoices also needs the center flag.
        ' PayReqStorno reads the same advance flag as AdvanceInvoiceStorno.
        InvoiceStorno.Enabled = CenterRow("center_ReservationStornoInvoice") And (InvoiceNr > 0)
        AdvanceInvoiceStorno.Enabled = CenterRow("center_ReservationStornoInvoiceAdvance") And (AdvanceInvoiceNr > 0)
        PayReqStorno.Enabled = CenterRow("center_ReservationStornoInvoiceAdvance") And (PayReqNr > 0)

        InsuranceInvoiceStorno.Enabled = (InsuranceInvoiceNr > 0)
        OppressStorno.Enabled = (OppressNr > 0)

        Payment = 0
        ' The payment mode of the first open type-1 invoice is used. When that lookup gives 0, the
        ' first open type-2 invoice is tried instead.
        Payment = ExecuteScalar("SELECT TOP 1 inv_paymode_UniId FROM istInvoice WHERE inv_inv_UniId_Storno=0 AND inv_invtype_UniId=1 AND inv_res_TechId=" & ReservationTechId.ToString, Nothing, False)
        If Payment = 0 Then
            Payment = ExecuteScalar("SELECT TOP 1 inv_paymode_UniId FROM istInvoice WHERE inv_inv_UniId_Storno=0 AND inv_invtype_UniId=2 AND inv_res_TechId=" & ReservationTechId.ToString, Nothing, False)
        End If

        ' Every option that is available starts out checked, so by default the whole reversal runs
        ' unless the user clears an option.
        InvoiceStorno.Checked = InvoiceStorno.Enabled
        AdvanceInvoiceStorno.Checked = AdvanceInvoiceStorno.Enabled
        PayReqStorno.Checked = PayReqStorno.Enabled
        InsuranceInvoiceStorno.Checked = InsuranceInvoiceNr > 0
        OppressStorno.Checked = OppressNr > 0

        CashReceiptOut.Enabled = res_Paid.Value > 0
        CashReceiptOut.Checked = CashReceiptOut.Enabled
        PenaltyInvoice.Enabled = res_Penalty.Value > 0
        PenaltyInvoice.Checked = PenaltyInvoice.Enabled
        CashReceiptIn.Enabled = PenaltyInvoice.Enabled
        CashReceiptIn.Checked = PenaltyInvoice.Enabled

        ' FindRows on a DataView searches the Sort column, so sorting by currency lets the code
        ' below pick a register by the reservation currency.
        CashRegisterView.Sort = "cashreg_curr_UniId"

        ' A payment mode is preselected only when it is 1 or 2 and appears in the filtered
        ' PaymentModeTable. Otherwise the combo keeps its first item.
        If Payment > 0 And (Payment = 1 Or Payment = 2) And PaymentModeTable.Select("paymode_UniId=" & Payment.ToString).Length > 0 Then
            PaymentMode.SelectedValue = Payment
        End If

        ' Filters the registers for the chosen payment mode before a register is preselected, so
        ' the preselected register always belongs to the visible list.
        SetViews()

        ' Picks the first visible register whose currency equals the reservation currency. When no
        ' such register exists, the combo keeps its default.
        If CashRegisterView.FindRows(n_res_curr_UniId.SelectedValue).Length > 0 Then CashRegister.SelectedValue = CashRegisterView.FindRows(n_res_curr_UniId.SelectedValue)(0).Item("cashreg_UniId")

        Mehet = True

        ' Called explicitly, because the register change during binding happened while Mehet was
        ' still False.
        SetValuta()

        ' Recomputed after the payment mode is final. The penalty cash receipt needs payment mode
        ' 1 and a positive penalty. The register chooser and its label are shown only for payment
        ' mode 1.
        CashReceiptIn.Enabled = (PaymentMode.SelectedValue = 1) And (res_Penalty.Value > 0)
        CashReceiptIn.Checked = CashReceiptIn.Enabled
        CashReceiptOut.Enabled = res_Paid.Value > 0
        CashReceiptOut.Checked = res_Paid.Value > 0

        Label3.Visible = PaymentMode.SelectedValue = 1
        CashRegister.Visible = PaymentMode.SelectedValue = 1

    End Sub

    ''' <summary>
    ''' For payment mode 1, only type-1 registers with cashreg_InOut=1 are listed. For any other
    ''' mode, the filter uses the register type equal to the payment mode id.
    ''' </summary>
    Private Sub SetViews()

        If PaymentMode.SelectedValue = 1 Then
            CashRegisterView.RowFilter = "cashreg_cashregtype_UniId=" & PaymentMode.SelectedValue.ToString & " AND cashreg_InOut=1"
        Else
            CashRegisterView.RowFilter = "cashreg_cashregtype_UniId=" & PaymentMode.SelectedValue.ToString
        End If

    End Sub

    ''' <summary>
    ''' Compares the chosen register's currency with the reservation currency and computes the
    ''' amounts in the register's currency. The converted fields are shown only when the two
    ''' currencies differ.
    ''' </summary>
    Private Sub SetValuta()

        ' Select(...)(0) needs CashRegister to have a value that exists in CashRegisterTable. Each
        ' rate is currrate_Rate divided by currrate_Amount, rounded to two decimals, with ISNULL
        ' giving 1 when the result is null.
        cashreg_curr_UniId.Visible = CashRegisterTable.Select("cashreg_UniId=" & CashRegister.SelectedValue.ToString)(0).Item("cashreg_curr_UniId") <> n_res_curr_UniId.SelectedValue
        cashreg_curr_UniId.SelectedValue = CashRegisterTable.Select("cashreg_UniId=" & CashRegister.SelectedValue.ToString)(0).Item("cashreg_curr_UniId")
        res_PaidValuta.Visible = cashreg_curr_UniId.Visible
        res_PenaltyValuta.Visible = cashreg_curr_UniId.Visible

        Dim rateC As Double = CDbl(ExecuteScalar("SELECT ISNULL(ROUND(currrate_Rate/currrate_Amount,2),1) FROM istCurrencyRate WHERE currrate_sysactive=1 AND currrate_curr_UniId=" & n_res_curr_UniId.SelectedValue.ToString, Nothing, False))
        ' A rate of 0 is replaced by 1, so the divisions and multiplications below never use zero.
        If rateC = 0 Then rateC = 1

        If res_PaidValuta.Visible = True Then

            Dim rateP As Double = CDbl(ExecuteScalar("SELECT ISNULL(ROUND(currrate_Rate/currrate_Amount,2),1) FROM istCurrencyRate WHERE currrate_sysactive=1 AND currrate_curr_UniId=" & cashreg_curr_UniId.SelectedValue.ToString, Nothing, False))

            If rateP = 0 Then rateP = 1

            ' When the reservation is in currency 1, the amounts are divided by the register
            ' currency's rate. For example, 1000 / 390.25 gives 2.56. PriceHUFPaid is not set
            ' here, because OKBTN_Click uses res_Paid itself for the HUF fields in this case.
            If n_res_curr_UniId.SelectedValue = 1 Then
                res_PaidValuta.Value = Math.Round(res_Paid.Value / rateP, 2)
                res_PenaltyValuta.Value = Math.Round(res_Penalty.Value / rateP, 2)
            End If

            ' When the register is in currency 1, the amounts are multiplied by the reservation
            ' currency's rate and rounded to whole numbers. For example, 100 * 390.25 gives 39025.
            If cashreg_curr_UniId.SelectedValue = 1 Then
                res_PaidValuta.Value = Math.Round(res_Paid.Value * rateC, 0)
                res_PenaltyValuta.Value = Math.Round(res_Penalty.Value * rateC, 0)
            End If

            ' Neither side is currency id 1: the amount is converted through currency id 1. For
            ' example, 100 * 390.25 = 39025.00 is kept rounded to a whole number in PriceHUFPaid,
            ' then 39025 / 355.5 gives 109.77. PriceHUFPaid and PriceHUFPenalty are set here and,
            ' when both sides share one currency, in the Else branch below.
            If (n_res_curr_UniId.SelectedValue <> 1) And (cashreg_curr_UniId.SelectedValue <> 1) Then
                res_PaidValuta.Value = Math.Round(res_Paid.Value * rateC, 2)
                res_PenaltyValuta.Value = Math.Round(res_Penalty.Value * rateC, 2)
                PriceHUFPaid = Math.Round(res_PaidValuta.Value, 0)
                PriceHUFPenalty = Math.Round(res_PenaltyValuta.Value, 0)
                res_PaidValuta.Value = Math.Round(res_PaidValuta.Value / rateP, 2)
                res_PenaltyValuta.Value = Math.Round(res_PenaltyValuta.Value / rateP, 2)
            End If

        Else

            ' When both currencies are the same, no converted amount is shown. The HUF amounts are
            ' still computed with rateC, and rateC is 1 when that currency has no rate other than
            ' 1.
            PriceHUFPaid = Math.Round(res_Paid.Value * rateC, 0)
            PriceHUFPenalty = Math.Round(res_Penalty.Value * rateC, 0)
            res_PaidValuta.Value = DBNull.Value
            res_PenaltyValuta.Value = DBNull.Value

        End If

    End Sub

    Dim stornoPrice As Double

    ''' <summary>
    ''' Runs only after Load has finished, since Mehet is False until then. It refilters the
    ''' registers and reapplies the rule that the penalty cash receipt and the register chooser
    ''' belong to payment mode 1.
    ''' </summary>
    Private Sub PaymentMode_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PaymentMode.SelectedValueChanged

        If Mehet = True Then

            SetViews()
            'Kötbérkiegyenlítés
            CashReceiptIn.Enabled = (PaymentMode.SelectedValue = 1) And (res_Penalty.Value > 0)
            CashReceiptIn.Checked = CashReceiptIn.Enabled
            CashReceiptOut.Enabled = res_Paid.Value > 0
            CashReceiptOut.Checked = res_Paid.Value > 0

            Label3.Visible = PaymentMode.SelectedValue = 1
            CashRegister.Visible = PaymentMode.SelectedValue = 1

        End If

    End Sub

    ''' <summary>
    ''' Order of steps: reverse the checked invoices, reverse insurance and type-4 invoices, write
    ''' the refund receipts, create the penalty invoice and its receipt, clear token links and
    ''' re-issue tokens. The penalty invoice must come before its receipt so that inv_UniId is known
    ''' when the receipt is linked.
    ''' </summary>
    Private Sub OKBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKBTN.Click

        Dim newInv_UniId As Integer
        Dim inv_user_UniId As Integer
        Dim inv_office_UniId As Integer
        Dim inv_center_UniId As Integer
        Dim SP_String As String


        ' The tables store user and office UniIds, while the form holds TechIds, so the active
        ' rows are looked up once here for the invoice procedures.
        inv_user_UniId = ExecuteScalar("SELECT user_UniId FROM istUser WHERE user_sysactive=1 and user_TechId=" & UserTechId.ToString, Nothing, False)
        inv_office_UniId = ExecuteScalar("SELECT office_UniId FROM istOffice WHERE office_sysactive=1 and office_TechId=" & OfficeTechId.ToString, Nothing, False)
        inv_center_UniId = CType(CenterRow.Item("center_UniId"), Integer)

        Dim resTable As New DataTable("istReservation")

        ExecuteReader("SELECT res_ClientName, res_PositionNumber FROM istReservation WHERE res_sysactive=1 AND res_TechId=" & ReservationTechId.ToString, Nothing, resTable, False, Nothing, -1)
        ' Fills the markers shared by every receipt. The position number has its single quotes
        ' doubled so that it stays inside the SQL string literal.
        SP_String = SP_STRING_TEMPLATE.Replace("<OfficeTechId>", OfficeTechId.ToString)
        SP_String = SP_String.Replace("<UserTechId>", UserTechId.ToString)
        SP_String = SP_String.Replace("<ReservationTechId>", ReservationTechId.ToString)
        SP_String = SP_String.Replace("<PositionNumber>", CStr(resTable.Rows(0)("res_PositionNumber")).Replace("'", "''"))

        ' The currency of the chosen register. The refund receipts are booked to a register with
        ' cashreg_InOut=0 in this currency.
        Dim cashCurr As Integer = CType(CashRegisterTable.Select("cashreg_UniId=" & CashRegister.SelectedValue.ToString)(0).Item("cashreg_curr_UniId"), Integer)

        ' Disabled before any writes, so a second click cannot start the same reversal twice.
        OKBTN.Enabled = False

        If InvoiceStorno.Checked = True Then
            Dim invRow As DataRow
            ' Each open type-1 invoice is passed to istInvoiceSP_Delete with the user, office and
            ' center UniIds. The id the procedure returns is then given payment mode 8. The two
            ' blocks below do the same for types 2 and 3.
            For Each invRow In ExecuteReader("SELECT inv_UniId FROM istInvoice WHERE inv_inv_UniId_Storno=0 AND inv_invtype_UniId=1 AND inv_res_TechId=" & ReservationTechId.ToString, Nothing, Nothing, False, Nothing, -1).Rows
                newInv_UniId = ExecuteScalar("EXEC istInvoiceSP_Delete " & invRow("inv_UniId").ToString & ", " & inv_user_UniId.ToString & ", " & inv_office_UniId.ToString & ", " & inv_center_UniId.ToString & ",0", Nothing, False)
                ExecuteNonQurey("UPDATE istInvoice SET inv_paymode_UniId=" & (8).ToString & " WHERE inv_UniId=" & newInv_UniId.ToString, Nothing, False)
            Next
        End If

        If AdvanceInvoiceStorno.Checked = True Then
            Dim invRow As DataRow
            For Each invRow In ExecuteReader("SELECT inv_UniId FROM istInvoice WHERE inv_inv_UniId_Storno=0 AND inv_invtype_UniId=2 AND inv_res_TechId=" & ReservationTechId.ToString, Nothing, Nothing, False, Nothing, -1).Rows
                newInv_UniId = ExecuteScalar("EXEC istInvoiceSP_Delete " & invRow("inv_UniId").ToString & ", " & inv_user_UniId.ToString & ", " & inv_office_UniId.ToString & ", " & inv_center_UniId.ToString & ",0", Nothing, False)
                ExecuteNonQurey("UPDATE istInvoice SET inv_paymode_UniId=" & (8).ToString & " WHERE inv_UniId=" & newInv_UniId.ToString, Nothing, False)
            Next
        End If

        If PayReqStorno.Checked = True Then
            Dim invRow As DataRow
            For Each invRow In ExecuteReader("SELECT inv_UniId FROM istInvoice WHERE inv_inv_UniId_Storno=0 AND inv_invtype_UniId=3 AND inv_res_TechId=" & ReservationTechId.ToString, Nothing, Nothing, False, Nothing, -1).Rows
                newInv_UniId = ExecuteScalar("EXEC istInvoiceSP_Delete " & invRow("inv_UniId").ToString & ", " & inv_user_UniId.ToString & ", " & inv_office_UniId.ToString & ", " & inv_center_UniId.ToString & ",0", Nothing, False)
                ExecuteNonQurey("UPDATE istInvoice SET inv_paymode_UniId=" & (8).ToString & " WHERE inv_UniId=" & newInv_UniId.ToString, Nothing, False)
            Next
        End If

        If InsuranceInvoiceStorno.Checked = True Then
            ' Receives the template after only the shared markers are filled, so each insurance
            ' receipt can fill the rest from its original row.
            Call StornoInsuranceInvoice(SP_String)
        End If

        If OppressStorno.Checked = True Then
            Dim Oppresses As DataTable = ExecuteReader(SQL_OPPRESS_SELECT.Replace("%RES_TECHID%", ReservationTechId.ToString), Nothing, Nothing, False, Nothing, -1)
            Dim oprRow As DataRow
            For Each oprRow In Oppresses.Rows
                ' The four markers are replaced in a chain for each open type-4 invoice of the
                ' reservation, and the procedure is run with a trailing 0.
                ExecuteNonQurey(SQL_OPPRESS_STORNO.Replace("%INV_UNIID%", oprRow("inv_UniId").ToString).Replace("%INV_USER_UNIID%", inv_user_UniId.ToString).Replace("%INV_OFFICE_UNIID%", inv_office_UniId.ToString).Replace("%INV_CENTER_UNIID%", inv_center_UniId.ToString), Nothing, False)
            Next
        End If

        Dim SP_String2 As String
        Dim PriceHUFCreditCard As Double
        Dim creditcartrow As Double

        ' Keeps a copy of the template with only the shared markers filled. The penalty receipt
        ' later starts from this copy, because the refund branch consumes the markers of
        ' SP_String.
        SP_String2 = SP_String

        ' Every CashRegisterTable.Select(...)(0) in this block throws IndexOutOfRangeException
        ' when no matching register exists, such as no out register in the chosen currency. The
        ' user then gets messages 482 and 483, and the rest of the method continues.
        Try

            If CreditCardOut.Checked = True Then
                ' Repeats the currency logic of SetValuta, but applies it to res_Paid minus
                ' PayedCreditCard, so the refund leaves out what is returned through the type-4
                ' registers.
                cashreg_curr_UniId.Visible = CashRegisterTable.Select("cashreg_UniId=" & CashRegister.SelectedValue.ToString)(0).Item("cashreg_curr_UniId") <> n_res_curr_UniId.SelectedValue
                cashreg_curr_UniId.SelectedValue = CashRegisterTable.Select("cashreg_UniId=" & CashRegister.SelectedValue.ToString)(0).Item("cashreg_curr_UniId")
                res_PaidValuta.Visible = cashreg_curr_UniId.Visible
                res_PenaltyValuta.Visible = cashreg_curr_UniId.Visible

                Dim rateC As Double = CDbl(ExecuteScalar("SELECT ISNULL(ROUND(currrate_Rate/currrate_Amount,2),1) FROM istCurrencyRate WHERE currrate_sysactive=1 AND currrate_curr_UniId=" & n_res_curr_UniId.SelectedValue.ToString, Nothing, False))
                If rateC = 0 Then rateC = 1

                If res_PaidValuta.Visible = True Then

                    Dim rateP As Double = CDbl(ExecuteScalar("SELECT ISNULL(ROUND(currrate_Rate/currrate_Amount,2),1) FROM istCurrencyRate WHERE currrate_sysactive=1 AND currrate_curr_UniId=" & cashreg_curr_UniId.SelectedValue.ToString, Nothing, False))

                    If rateP = 0 Then rateP = 1

                    If n_res_curr_UniId.SelectedValue = 1 Then
                        ' The three cases follow SetValuta. Reservation in currency 1 divides by
                        ' rateP, register in currency 1 multiplies by rateC and rounds to whole
                        ' numbers, and otherwise the amount passes through currency 1, with the
                        ' whole-number value kept in PriceHUFCreditCard.
                        creditcartrow = Math.Round((res_Paid.Value - PayedCreditCard) / rateP, 2)
                    End If

                    If cashreg_curr_UniId.SelectedValue = 1 Then
                        creditcartrow = Math.Round((res_Paid.Value - PayedCreditCard) * rateC, 0)
                    End If

                    If (n_res_curr_UniId.SelectedValue <> 1) And (cashreg_curr_UniId.SelectedValue <> 1) Then
                        creditcartrow = Math.Round((res_Paid.Value - PayedCreditCard) * rateC, 2)
                        PriceHUFCreditCard = Math.Round(creditcartrow, 0)
                        creditcartrow = Math.Round(creditcartrow / rateP, 2)
                    End If

                Else

                    PriceHUFCreditCard = Math.Round((res_Paid.Value - PayedCreditCard) * rateC, 0)
                    res_PaidValuta.Value = DBNull.Value

                End If

                ' The refund amount is res_Paid minus PayedCreditCard. It is written in the
                ' reservation currency when both currencies are equal, and in the register
                ' currency otherwise. cashrec_PriceBase always stays in the reservation currency.
                If CashReceiptOut.Checked = True Then
                    SP_String = SP_String.Replace("<cashrec_cashreg_UniId>", CashRegisterTable.Select("cashreg_InOut=0 AND cashreg_curr_UniId=" & cashCurr.ToString)(0).Item("cashreg_UniId").ToString)
                    SP_String = SP_String.Replace("<cashrec_Name>", CStr(resTable.Rows(0)("res_ClientName")).Replace("'", "''"))
                    SP_String = SP_String.Replace("<cashrec_Item1>", "Visszafizetés")
                    ' cashreg_curr_UniId.Visible is true exactly when the register currency
                    ' differs from the reservation currency, so it chooses the currency of the
                    ' receipt.
                    If cashreg_curr_UniId.Visible = False Then
                        SP_String = SP_String.Replace("<cashrec_curr_UniId>", n_res_curr_UniId.SelectedValue.ToString)
                        ' ToString uses the current culture, and replacing "," with "." keeps the
                        ' number a valid SQL decimal literal where the decimal separator is a
                        ' comma.
                        SP_String = SP_String.Replace("<cashrec_PriceSum>", (res_Paid.Value - PayedCreditCard).ToString.Replace(",", "."))
                        SP_String = SP_String.Replace("<cashrec_PricePayed>", (res_Paid.Value - PayedCreditCard).ToString.Replace(",", "."))
                        SP_String = SP_String.Replace("<cashrec_Price1>", (res_Paid.Value - PayedCreditCard).ToString.Replace(",", "."))
                    Else
                        SP_String = SP_String.Replace("<cashrec_curr_UniId>", cashreg_curr_UniId.SelectedValue.ToString)
                        SP_String = SP_String.Replace("<cashrec_PriceSum>", creditcartrow.ToString.Replace(",", "."))
                        SP_String = SP_String.Replace("<cashrec_PricePayed>", creditcartrow.ToString.Replace(",", "."))
                        SP_String = SP_String.Replace("<cashrec_Price1>", creditcartrow.ToString.Replace(",", "."))
                    End If
                    SP_String = SP_String.Replace("<cashrec_PriceBase>", (res_Paid.Value - PayedCreditCard).ToString.Replace(",", "."))
                    ' Only one of these three HUF fills changes the string. If both currencies are
                    ' 1, the first fill consumes the markers and the second finds nothing to
                    ' replace.
                    If n_res_curr_UniId.SelectedValue = 1 Then
                        SP_String = SP_String.Replace("<cashrec_PriceSumHUF>", (res_Paid.Value - PayedCreditCard).ToString.Replace(",", "."))
                        SP_String = SP_String.Replace("<cashrec_PriceHUF1>", (res_Paid.Value - PayedCreditCard).ToString.Replace(",", "."))
                    End If
                    If cashreg_curr_UniId.SelectedValue = 1 Then
                        SP_String = SP_String.Replace("<cashrec_PriceSumHUF>", creditcartrow.ToString.Replace(",", "."))
                        SP_String = SP_String.Replace("<cashrec_PriceHUF1>", creditcartrow.ToString.Replace(",", "."))
                    End If
                    If (n_res_curr_UniId.SelectedValue <> 1) And (cashreg_curr_UniId.SelectedValue <> 1) Then
                        SP_String = SP_String.Replace("<cashrec_PriceSumHUF>", PriceHUFCreditCard.ToString.Replace(",", "."))
                        SP_String = SP_String.Replace("<cashrec_PriceHUF1>", PriceHUFCreditCard.ToString.Replace(",", "."))
                    End If

                    ExecuteNonQurey(SP_String, Nothing, False)

                End If

                ' Copies every receipt of the reservation in type-4 registers as a new row with
                ' negated amounts, the current date, item text 'Visszafizetés' and the form's
                ' office and user. The column order must match istCashReceipt, because the INSERT
                ' lists no columns.
                ExecuteNonQurey("INSERT INTO istCashReceipt " & _
                                "SELECT 1," & _
                                    "cashrec_cashreg_UniId," & _
                                    OfficeTechId.ToString & "," & _
                                    UserTechId.ToString & "," & _
                                    "cashrec_res_TechId," & _
                                    "cashrec_inv_UniId," & _
                                    "cashrec_supp_UniId," & _
                                    "cashrec_insinv_UniId," & _
                                    "cashrec_tokentype_TechId," & _
                                    "cashrec_Number," & _
                                    "getdate()," & _
                                    "cashrec_Name," & _
                                    "cashrec_curr_UniId," & _
                                    "-1*cashrec_PriceSum," & _
                                    "-1*cashrec_PricePayed," & _
                                    "-1*cashrec_PriceBase," & _
                                    "-1*cashrec_PriceSumHUF," & _
                                    "'Visszafizetés'," & _
                                    "cashrec_Item2," & _
                                    "cashrec_Item3," & _
                                    "-1*cashrec_Price1," & _
                                    "-1*cashrec_Price2," & _
                                    "-1*cashrec_Price3," & _
                                    "-1*cashrec_PriceHUF1," & _
                                    "-1*cashrec_PriceHUF2," & _
                                    "-1*cashrec_PriceHUF3," & _
                                    "cashrec_pretence_UniId," & _
                                    "0," & _
                                    "0," & _
                                    "cashrec_TransNumber," & _
                                    "cashrec_BankAccountNumber," & _
                                    "cashrec_TokenNumber," & _
                                    "cashrec_TokenMemberNumber," & _
                                    "0," & _
                                    "NULL," & _
                                    "cashrec_PositionNumber," & _
                                    "cashrec_TokenCardNumber," & _
                                    "cashrec_TokenLicenseNumber," & _
                                    "cashrec_BankReceiptNumber," & _
                                    "cashrec_BankReceiptDate," & _
                                    "cashrec_Comment " & _
                                "FROM istCashReceipt WHERE cashrec_UniId IN (SELECT cashrec_UniId FROM istCashReceipt, istCashRegister WHERE cashrec_cashreg_UniId=cashreg_UniId AND cashreg_cashregtype_UniId=4 AND cashrec_res_TechId=" & ReservationTechId.ToString & ")", Nothing, False)
            Else

                ' Without the credit-card option, the full res_Paid is refunded. The converted and
                ' HUF amounts come from SetValuta: res_PaidValuta for a foreign register and
                ' PriceHUFPaid when neither currency is 1.
                If CashReceiptOut.Checked = True Then
                    SP_String = SP_String.Replace("<cashrec_cashreg_UniId>", CashRegisterTable.Select("cashreg_InOut=0 AND cashreg_curr_UniId=" & cashCurr.ToString)(0).Item("cashreg_UniId").ToString)
                    SP_String = SP_String.Replace("<cashrec_Name>", CStr(resTable.Rows(0)("res_ClientName")).Replace("'", "''"))
                    SP_String = SP_String.Replace("<cashrec_Item1>", "Részvételi díj visszafizetés")
                    If cashreg_curr_UniId.Visible = False Then
                        SP_String = SP_String.Replace("<cashrec_curr_UniId>", n_res_curr_UniId.SelectedValue.ToString)
                        SP_String = SP_String.Replace("<cashrec_PriceSum>", res_Paid.Value.ToString.Replace(",", "."))
                        SP_String = SP_String.Replace("<cashrec_PricePayed>", res_Paid.Value.ToString.Replace(",", "."))
                        SP_String = SP_String.Replace("<cashrec_Price1>", res_Paid.Value.ToString.Replace(",", "."))
                    Else
                        SP_String = SP_String.Replace("<cashrec_curr_UniId>", cashreg_curr_UniId.SelectedValue.ToString)
                        SP_String = SP_String.Replace("<cashrec_PriceSum>", res_PaidValuta.Value.ToString.Replace(",", "."))
                        SP_String = SP_String.Replace("<cashrec_PricePayed>", res_PaidValuta.Value.ToString.Replace(",", "."))
                        SP_String = SP_String.Replace("<cashrec_Price1>", res_PaidValuta.Value.ToString.Replace(",", "."))
                    End If
                    SP_String = SP_String.Replace("<cashrec_PriceBase>", res_Paid.Value.ToString.Replace(",", "."))
                    If n_res_curr_UniId.SelectedValue = 1 Then
                        SP_String = SP_String.Replace("<cashrec_PriceSumHUF>", res_Paid.Value.ToString.Replace(",", "."))
                        SP_String = SP_String.Replace("<cashrec_PriceHUF1>", res_Paid.Value.ToString.Replace(",", "."))
                    End If
                    If cashreg_curr_UniId.SelectedValue = 1 Then
                        SP_String = SP_String.Replace("<cashrec_PriceSumHUF>", res_PaidValuta.Value.ToString.Replace(",", "."))
                        SP_String = SP_String.Replace("<cashrec_PriceHUF1>", res_PaidValuta.Value.ToString.Replace(",", "."))
                    End If
                    If (n_res_curr_UniId.SelectedValue <> 1) And (cashreg_curr_UniId.SelectedValue <> 1) Then
                        SP_String = SP_String.Replace("<cashrec_PriceSumHUF>", PriceHUFPaid.ToString.Replace(",", "."))
                        SP_String = SP_String.Replace("<cashrec_PriceHUF1>", PriceHUFPaid.ToString.Replace(",", "."))
                    End If

                    ExecuteNonQurey(SP_String, Nothing, False)

                End If
            End If

        Catch ex As System.IndexOutOfRangeException
            MsgBox(GetMessage(482), MsgBoxStyle.Exclamation, GetMessage(483))
        End Try

        If PenaltyInvoice.Checked Then
            ' The procedure receives the reservation, office, user, center, selected payment mode
            ' and penalty amount. It returns the new invoice id, which the penalty receipt below
            ' is linked to.
            Dim sqlstr As String = "EXEC istGeneratePenaltyInvoiceFromReservationSP "
            sqlstr &= "@res_TechId=" & ReservationTechId.ToString & ","
            sqlstr &= "@office_UniId=" & ExecuteScalar("SELECT office_UniId FROM istOffice WHERE office_sysactive=1 AND office_TechId=" & OfficeTechId.ToString, Nothing, False).ToString & ","
            sqlstr &= "@user_UniId=" & ExecuteScalar("SELECT user_UniId FROM istUser WHERE user_sysactive=1 AND user_TechId=" & UserTechId.ToString, Nothing, False).ToString & ","
            sqlstr &= "@center_UniId=" & CenterRow.Item("center_UniId").ToString & ","
            sqlstr &= "@inv_paymode_UniId=" & PaymentMode.SelectedValue.ToString & ","
            sqlstr &= "@inv_Price=" & res_Penalty.Value.ToString.Replace(",", ".")
            inv_UniId = ExecuteScalar(sqlstr, Nothing, False)
        End If

        If CashReceiptIn.Checked = True Then
            ' Restarts from the copy saved before the refund, so the penalty receipt gets its own
            ' register, amounts and item text even when the refund receipt already used the
            ' markers.
            SP_String = SP_String2
            ' The chosen register is used directly. This receipt is offered only for payment mode
            ' 1, where SetViews lists registers with cashreg_InOut=1.
            SP_String = SP_String.Replace("<cashrec_cashreg_UniId>", CashRegister.SelectedValue.ToString)
            SP_String = SP_String.Replace("<cashrec_Name>", CStr(resTable.Rows(0)("res_ClientName")).Replace("'", "''"))
            SP_String = SP_String.Replace("<cashrec_Item1>", "Kötbér")
            If cashreg_curr_UniId.Visible = False Then
                SP_String = SP_String.Replace("<cashrec_curr_UniId>", n_res_curr_UniId.SelectedValue.ToString)
                SP_String = SP_String.Replace("<cashrec_PriceSum>", res_Penalty.Value.ToString.Replace(",", "."))
                SP_String = SP_String.Replace("<cashrec_PricePayed>", res_Penalty.Value.ToString.Replace(",", "."))
                SP_String = SP_String.Replace("<cashrec_Price1>", res_Penalty.Value.ToString.Replace(",", "."))
            Else
                SP_String = SP_String.Replace("<cashrec_curr_UniId>", cashreg_curr_UniId.SelectedValue.ToString)
                SP_String = SP_String.Replace("<cashrec_PriceSum>", res_PenaltyValuta.Value.ToString.Replace(",", "."))
                SP_String = SP_String.Replace("<cashrec_PricePayed>", res_PenaltyValuta.Value.ToString.Replace(",", "."))
                SP_String = SP_String.Replace("<cashrec_Price1>", res_PenaltyValuta.Value.ToString.Replace(",", "."))
            End If
            SP_String = SP_String.Replace("<cashrec_PriceBase>", res_Penalty.Value.ToString.Replace(",", "."))
            If n_res_curr_UniId.SelectedValue = 1 Then
                SP_String = SP_String.Replace("<cashrec_PriceSumHUF>", res_Penalty.Value.ToString.Replace(",", "."))
                SP_String = SP_String.Replace("<cashrec_PriceHUF1>", res_Penalty.Value.ToString.Replace(",", "."))
            End If
            If cashreg_curr_UniId.SelectedValue = 1 Then
                SP_String = SP_String.Replace("<cashrec_PriceSumHUF>", res_PenaltyValuta.Value.ToString.Replace(",", "."))
                SP_String = SP_String.Replace("<cashrec_PriceHUF1>", res_PenaltyValuta.Value.ToString.Replace(",", "."))
            End If
            If (n_res_curr_UniId.SelectedValue <> 1) And (cashreg_curr_UniId.SelectedValue <> 1) Then
                SP_String = SP_String.Replace("<cashrec_PriceSumHUF>", PriceHUFPenalty.ToString.Replace(",", "."))
                SP_String = SP_String.Replace("<cashrec_PriceHUF1>", PriceHUFPenalty.ToString.Replace(",", "."))
            End If

            ' The insert procedure's scalar result is taken as the new receipt id. When a penalty
            ' invoice was created in this run, the receipt is linked to it.
            Dim cashrec_UniId As Integer = ExecuteScalar(SP_String, Nothing, False)

            If PenaltyInvoice.Checked Then
                ExecuteNonQurey("UPDATE istCashReceipt SET cashrec_inv_UniId=" & inv_UniId.ToString & " WHERE cashrec_UniId=" & cashrec_UniId.ToString, Nothing, False)
            End If

        End If

        'Tokenek stornózása
        Dim tokenDet As New DataTable
        Dim counter As Integer
        ' Loads every cash receipt of the reservation, whatever its register or storno state, and
        ' runs istCashReceiptTokenSP_Delete on each one before the tokens are re-issued.
        ExecuteReader("SELECT cashrec_UniId FROM istCashReceipt WHERE cashrec_res_TechId=" & ReservationTechId.ToString, Nothing, tokenDet, False, Nothing, -1)
        For counter = 0 To tokenDet.Rows.Count - 1
            ExecuteNonQurey("EXEC istCashReceiptTokenSP_Delete " & tokenDet.Rows(counter)("cashrec_UniId").ToString, Nothing, False)
        Next

        ' Returns how many token details were re-created. A second message reports that count only
        ' when it is above zero.
        Dim newTokens As Integer = StornoTokens()

        MsgBox(GetMessage(314), MsgBoxStyle.Information, Me.Text)

        If newTokens > 0 Then MsgBox(newTokens.ToString & " db. új utalvány készült.", MsgBoxStyle.Information, Me.Text)

        ' The center flag only triggers a reminder. The form closes whatever the flag holds.
        If CenterRow.Item("center_InvoiceMustPrint") Then MsgBox("Figyelem! Számlák nyomtatása kötelező! Ne feledkezzen meg róla!", MsgBoxStyle.Exclamation, Me.Text)

        Me.Close()

    End Sub

    ''' <summary>
    ''' Recomputes the converted amounts for the newly chosen register, but only after Load has
    ''' finished.
    ''' </summary>
    Private Sub CashRegister_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CashRegister.SelectedValueChanged

        If Mehet = True Then

            SetValuta()

        End If

    End Sub

    ''' <summary>
    ''' For each open insurance invoice, runs the delete procedure and takes the returned id. Then,
    ''' for each of the original invoice's active receipts, it inserts a new receipt with the same
    ''' name, currency, amounts and item, linked to the returned id.
    ''' </summary>
    Private Sub StornoInsuranceInvoice(ByVal SP_String As String)

        Dim cashrec_cashreg_UniId As Integer
        Dim SP_Template As String = SP_String

        Dim InsInv As DataTable = ExecuteReader(SQL_INSURANCE_INVOICE.Replace("%RES_TECHID%", ReservationTechId.ToString), Nothing, Nothing, False, Nothing, -1)
        Dim StornoInsInv_UniId As Integer
        Dim CashrecTable As DataTable
        Dim CashrecRow, InsInvRow As DataRow

        For Each InsInvRow In InsInv.Rows
            StornoInsInv_UniId = ExecuteScalar(SQL_INSURANCE_INVOICE_STORNO.Replace("%INSINV_UNIID%", CType(InsInvRow.Item("insinv_UniId"), Integer).ToString), Nothing, False)
            CashrecTable = ExecuteReader(SQL_INSURANCE_INVOICE_CASHREC.Replace("%INSINV_UNIID%", CType(InsInvRow.Item("insinv_UniId"), Integer).ToString), Nothing, Nothing, False, Nothing, -1)
            For Each CashrecRow In CashrecTable.Rows
                ' Restarts from the saved template for each receipt, because Replace has consumed
                ' the markers of the previous one.
                SP_String = SP_Template
                ' The database function GetCashRegisterOutSide maps the original receipt's
                ' register to the register that the new receipt is booked to.
                cashrec_cashreg_UniId = ExecuteScalar("SELECT [dbo].[GetCashRegisterOutSide](" & CType(CashrecRow.Item("cashrec_cashreg_UniId"), Integer).ToString & ")", Nothing, False)
                SP_String = SP_String.Replace("<cashrec_cashreg_UniId>", cashrec_cashreg_UniId.ToString)
                SP_String = SP_String.Replace("<cashrec_Name>", CStr(CashrecRow.Item("cashrec_Name")).Replace("'", "''"))

                SP_String = SP_String.Replace("<cashrec_curr_UniId>", CType(CashrecRow.Item("cashrec_curr_UniId"), Integer).ToString)
                SP_String = SP_String.Replace("<cashrec_PriceSum>", CType(CashrecRow.Item("cashrec_PriceSum"), Double).ToString.Replace(",", "."))
                SP_String = SP_String.Replace("<cashrec_PricePayed>", CType(CashrecRow.Item("cashrec_PricePayed"), Double).ToString.Replace(",", "."))
                SP_String = SP_String.Replace("<cashrec_PriceBase>", CType(CashrecRow.Item("cashrec_PriceBase"), Double).ToString.Replace(",", "."))
                SP_String = SP_String.Replace("<cashrec_PriceSumHUF>", CType(CashrecRow.Item("cashrec_PriceSumHUF"), Double).ToString.Replace(",", "."))

                SP_String = SP_String.Replace("<cashrec_Item1>", CStr(CashrecRow.Item("cashrec_Item1")).Replace("'", "''"))
                SP_String = SP_String.Replace("<cashrec_Price1>", CType(CashrecRow.Item("cashrec_Price1"), Double).ToString.Replace(",", "."))
                SP_String = SP_String.Replace("<cashrec_PriceHUF1>", CType(CashrecRow.Item("cashrec_PriceHUF1"), Double).ToString.Replace(",", "."))

                ' The template contains no marker for the insurance invoice, so its literal
                ' default fragment is replaced to link the receipt to the id returned by the
                ' delete procedure.
                SP_String = SP_String.Replace("@cashrec_insinv_UniId=0", "@cashrec_insinv_UniId=" & StornoInsInv_UniId.ToString)

                ExecuteNonQurey(SP_String, Nothing, False)

            Next
        Next

    End Sub

    ''' <summary>
    ''' Groups the rows of SQL_TOKEN by token. Each new token is duplicated through
    ''' istTokenSP_Duplicate with its invoice and receipt links cleared, and each row adds one fresh
    ''' detail with the original price and validity. For example, rows for tokens 7, 7 and 9 create
    ''' two copies, insert three details and return 3.
    ''' </summary>
    Private Function StornoTokens() As Integer
        Dim tokens As DataTable
        Dim SP_String As String

        Dim tokendet_token_UniId As Integer
        Dim token_UniId_New As Integer
        Dim StornoTokensCount As Integer

        token_UniId_New = 0
        tokendet_token_UniId = 0
        tokens = ExecuteReader(SQL_TOKEN.Replace("%RES_TECHID%", ReservationTechId.ToString), Nothing, Nothing, False, Nothing, -1)
        StornoTokensCount = 0

        Dim tokensRow As DataRow

        For Each tokensRow In tokens.Rows
            ' A change of token id closes the previous group. The invoice and receipt are
            ' generated for the copy just finished before the next token is duplicated.
            If CType(tokensRow.Item("tokendet_token_UniId"), Integer) <> tokendet_token_UniId Then
                If tokendet_token_UniId > 0 Then
                    GenerateInvoiceAndReceiptForToken(token_UniId_New, tokendet_token_UniId)
                End If
                ' token_UniId equals tokendet_token_UniId through the join in SQL_TOKEN, so this
                ' value is what the next row is compared with.
                tokendet_token_UniId = CType(tokensRow.Item("token_UniId"), Integer)
                token_UniId_New = ExecuteScalar("EXEC [dbo].[istTokenSP_Duplicate] " & tokendet_token_UniId.ToString, Nothing, False)
                ExecuteNonQurey("UPDATE istToken SET token_inv_UniId=0, token_cashrec_UniId=0 WHERE token_UniId=" & token_UniId_New.ToString, Nothing, False)
            End If
            SP_String = SQL_TOKENDET_INSERT
            SP_String = SP_String.Replace("@tokendet_token_UniId=0", "@tokendet_token_UniId=" & token_UniId_New.ToString)
            SP_String = SP_String.Replace("@tokendet_office_TechId=0", "@tokendet_office_TechId=" & OfficeTechId.ToString)
            SP_String = SP_String.Replace("@tokendet_Price=0", "@tokendet_Price=" & CType(tokensRow.Item("tokendet_Price"), Double).ToString.Replace(",", "."))
            SP_String = SP_String.Replace("@tokendet_Validity=NULL", "@tokendet_Validity=" & Date2SqlStr(CType(tokensRow.Item("tokendet_Validity"), Date)))
            ' Each detail gets a newly generated code that does not yet exist in istTokenDetail.
            ' Number, sheet, reservation number and pay date keep the template defaults.
            SP_String = SP_String.Replace("@tokendet_Code=''", "@tokendet_Code='" & GenerateTokenDetailCode() & "'")
            ExecuteNonQurey(SP_String, Nothing, False)
            StornoTokensCount += 1
        Next

        ' Closes the last group after the loop. When no rows were found, token_UniId_New is still
        ' 0 and nothing is generated.
        If token_UniId_New > 0 Then
            GenerateInvoiceAndReceiptForToken(token_UniId_New, tokendet_token_UniId)
        End If

        Return StornoTokensCount
    End Function


    ''' <summary>
    ''' The new token inherits the old token's invoice id. Then the receipt procedure runs with the
    ''' chosen register, the user and office from the MDI parent, the token name and the sum of the
    ''' new token's detail prices.
    ''' </summary>
    Private Sub GenerateInvoiceAndReceiptForToken(ByVal tokenUniId As Integer, ByVal oldTokenUniId As Integer)

        Dim invType As Integer
        Dim centerUniId As Integer
        Dim price As Double
        Dim tokenName As String
        Dim user_tech_id As Integer
        Dim user_uniId As Integer
        Dim office_tech_id As Integer
        Dim office_uniId As Integer
        Dim oldTokenInvoiceUniId As Integer
        Dim SP_String As String

        Try

            ' The user and office TechIds are read from MdiParent through late binding (CObj), so
            ' this call works only when the form's MDI parent exposes User_View.TechId and
            ' OfficeTechID_Client.
            user_tech_id = CType(CObj(MdiParent).User_View.TechId, Integer)
            user_uniId = CType(ExecuteScalar("SELECT user_UniId FROM istUser WHERE user_sysactive=1 and user_TechId=" & user_tech_id.ToString, Nothing, False), Integer)
            office_tech_id = CType(CObj(MdiParent).OfficeTechID_Client, Integer)
            office_uniId = CType(ExecuteScalar("SELECT office_UniId FROM istOffice WHERE office_sysactive=1 and office_TechId=" & office_tech_id.ToString, Nothing, False), Integer)
            centerUniId = ExecuteScalar("SELECT center_UniId FROM istCenter WHERE center_sysactive=1", Nothing, False)
            invType = ExecuteScalar("SELECT center_tokeninvtype_UniId FROM istCenter WHERE center_sysactive=1", Nothing, False)
            ' ISNULL makes the sum 0 for a token without details. That sum is sent as @SumPrice.
            price = CType(ExecuteScalar("SELECT ISNULL(SUM(tokendet_Price),0) FROM istTokenDetail WHERE tokendet_token_UniId=" & tokenUniId.ToString, Nothing, False), Double)
            tokenName = CType(ExecuteScalar("SELECT token_Name FROM istToken WHERE token_UniId=" & tokenUniId.ToString, Nothing, False), String)
            oldTokenInvoiceUniId = ExecuteScalar("SELECT token_inv_UniId FROM istToken WHERE token_UniId=" & oldTokenUniId.ToString, Nothing, False)

            ' The @ names in this UPDATE are only markers and are replaced textually with the old
            ' invoice id and the new token id before execution.
            SP_String = "UPDATE istToken SET token_inv_UniId=@inv_UniId WHERE token_UniId=@token_UniId"
            SP_String = SP_String.Replace("@inv_UniId", oldTokenInvoiceUniId.ToString)
            SP_String = SP_String.Replace("@token_UniId", tokenUniId.ToString)
            ExecuteNonQurey(SP_String, Nothing, False)

            SP_String = SQL_TOKEN_RECEIPT
            SP_String = SP_String.Replace("@token_UniId=0", "@token_UniId=" & tokenUniId.ToString)
            SP_String = SP_String.Replace("@CashIn_UniId=0", "@CashIn_UniId=" & CInt(CashRegister.SelectedValue).ToString)
            SP_String = SP_String.Replace("@OfficeTechID_Client=0", "@OfficeTechID_Client=" & office_tech_id.ToString)
            SP_String = SP_String.Replace("@User_View_TechId=0", "@User_View_TechId=" & user_tech_id.ToString)
            ' The token name is wrapped in quotes inside the procedure call, with embedded single
            ' quotes doubled.
            SP_String = SP_String.Replace("@token_Name=''", "@token_Name='" & Replace(tokenName, "'", "''") & "'")
            SP_String = SP_String.Replace("@SumPrice=0", "@SumPrice=" & price.ToString.Replace(",", "."))
            ExecuteNonQurey(SP_String, Nothing, False)

        Catch ex As Exception
            Throw
        End Try

    End Sub

    ''' <summary>
    ''' Draws six random bytes and takes three 12-bit groups, each printed as three lowercase hex
    ''' digits. A fourth group is built from the low hex digit of each. For example, 1a3, 0f4 and
    ''' b2c give 3*256 + 4*16 + 12 = 844, which is 34c, so the code is "1a3-0f4-b2c-34c".
    ''' </summary>
    Private Function GenerateTokenDetailCode() As String
        Dim g1, g2, g3, sum As Integer
        Dim kod As String
        Dim bytes(5) As Byte
        Using rng As RandomNumberGenerator = RandomNumberGenerator.Create()
            ' Draws again until VanMarIlyenKod reports that no existing detail carries the code,
            ' so each returned code is absent from istTokenDetail when checked.
            Do
                rng.GetBytes(bytes)
                ' A byte pair gives 0 to 65535, and Mod 4096 keeps the low 12 bits, so each group
                ' fits in three hex digits.
                g1 = (CInt(bytes(0)) * 256 + bytes(1)) Mod 4096
                g2 = (CInt(bytes(2)) * 256 + bytes(3)) Mod 4096
                g3 = (CInt(bytes(4)) * 256 + bytes(5)) Mod 4096
                sum = (g1 Mod 16) * 256 + (g2 Mod 16) * 16 + g3 Mod 16
                kod = String.Format("{0:x3}", g1) & "-" & String.Format("{0:x3}", g2) & "-" & String.Format("{0:x3}", g3) & "-" & String.Format("{0:x3}", sum)
            Loop While VanMarIlyenKod(kod)
        End Using
        Return kod
    End Function

    Private Function VanMarIlyenKod(ByVal kod As String) As Boolean
        ' Compares only with non-empty codes and returns the 1 or 0 from IF EXISTS as a Boolean.
        Return CType(ExecuteScalar("IF EXISTS(SELECT tokendet_UniId FROM istTokenDetail WHERE LEN(tokendet_Code)>0 AND tokendet_Code='" & kod & "') SELECT 1 ELSE SELECT 0", Nothing, False), Boolean)
    End Function

End Class
