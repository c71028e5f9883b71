Imports Xunit

Namespace Global.Finance.Tests

' The finance screens of stock, statements, the bookkeeping export and the finance lists, opened from the
' main window's menu commands as the user opens them, against the SQL Server stand-in.
<Collection("program")>
Public Class StatementTests
    Implements IDisposable

    ''' <summary>
    ''' The program fixture, which xUnit passes in for the program collection and shares across its
    ''' tests.
    ''' </summary>
    Private ReadOnly P As BRADENO.Tests.TheProgram

    ''' <summary>The texts of the message boxes that the screens showed, each answered with OK.</summary>
    Private ReadOnly Shown As New List(Of String)
    ''' <summary>
    ''' A WinForms timer ticks on the UI thread. A modal message box's own message loop still runs
    ''' it, so the tick can answer the box.
    ''' </summary>
    Private ReadOnly Watch As New Timer

    Public Sub New(ByVal p As BRADENO.Tests.TheProgram)
        Me.P = p
        Watch.Interval = 150
        ' Every 150 ms the open forms are scanned for a visible MessageBoxForm. Its text is read
        ' from the non-public msgbox_text field.
        AddHandler Watch.Tick, Sub()
                                   For Each f As Form In Application.OpenForms
                                       If f.GetType.Name = "MessageBoxForm" AndAlso f.Visible Then
                                           Shown.Add(CStr(f.GetType.GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)))
                                           ' A question is answered Yes.
                                           Dim buttons As Reflection.FieldInfo = Array.Find(f.GetType.GetFields(Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance), Function(x) x.FieldType Is GetType(MessageBoxButtons))
                                           ' Setting DialogResult on a modal form closes it, so
                                           ' the screen's code resumes as if the user had clicked.
                                           f.DialogResult = If(CType(buttons.GetValue(f), MessageBoxButtons) = MessageBoxButtons.YesNo, DialogResult.Yes, DialogResult.OK)
                                           ' Only one box is answered per tick, so a box opened by
                                           ' the answer is caught on a later tick.
                                           Exit For
                                       End If
                                   Next
                               End Sub
        Watch.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The timer is stopped first, so it does not answer boxes of the next test. The screens
        ' are then closed so the next test starts with none open.
        Watch.Stop()
        P.CloseChildren()
    End Sub

    ''' <summary>Opens the screen through the handler of the menu command (by default the command's name with _Click).</summary>
    Private Function Open(Of T As DataForm)(ByVal command As String, Optional ByVal handler As String = Nothing) As T
        ' Any screen left open is closed first, so P.Child finds only the screen this command
        ' opens.
        P.CloseChildren()
        ' The menu command is read by name from the main window, public or not, and passed as the
        ' sender of its handler.
        Dim cmd As Object = GetType(BRADENO.daldelorMain).GetProperty(command, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance).GetValue(P.Main, Nothing)
        Try
            ' The handler is called as the menu's click would call it, with the command as sender
            ' and no event arguments. Its default name is the command's name plus _Click.
            GetType(BRADENO.daldelorMain).GetMethod(If(handler, command & "_Click"), Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(P.Main, New Object() {cmd, Nothing})
        Catch ex As Reflection.TargetInvocationException
            ' Reflection wraps any exception of the handler in a TargetInvocationException. The
            ' inner one is rethrown, so the test fails with the screen's own exception.
            Throw ex.InnerException
        End Try
        Application.DoEvents()
        Dim f As T = P.Child(Of T)()
        ' The command must have opened a screen of type T.
        Assert.NotNull(f)
        Return f
    End Function

    Private Shared Sub Press(ByVal f As DataForm, ByVal button As NavigatorButtons)
        BRADENO.Tests.TheProgram.Press(f, button)
    End Sub

    ''' <summary>The screen's control of that name (the designer's fields are Friend to the module).</summary>
    Private Shared Function C(ByVal f As Form, ByVal name As String) As Object
        ' Find searches nested controls, and the first match is returned. A missing name throws
        ' IndexOutOfRangeException. The Object result lets the tests set Value, SelectedValue or
        ' Checked with late binding.
        Return f.Controls.Find(name, True)(0)
    End Function

    ''' <summary>A click on the box's up arrow (mouse down/up at its point), as the user sets a read-only amount.</summary>
    Private Shared Sub ClickUp(ByVal box As Control)
        ' The point lies 4 pixels inside the right edge and a quarter down the height. In a box
        ' 120 by 20, that is (116, 5), on the up arrow.
        Dim At As New Drawing.Point(box.ClientSize.Width - 4, box.ClientSize.Height \ 4)
        ' GetChildAtPoint finds the arrow part if the box has one at that point; otherwise the box
        ' itself takes the click.
        Dim Target As Control = If(box.GetChildAtPoint(At), box)
        ' The point is turned into the target's own client coordinates through screen coordinates,
        ' because the child's origin differs from the box's.
        At = Target.PointToClient(box.PointToScreen(At))
        For Each Handler As String In New String() {"OnMouseDown", "OnMouseUp"}
            ' The handlers are invoked through Control's methods, and the child's overrides run as
            ' they would for a real click. The box itself is never focused.
            GetType(Control).GetMethod(Handler, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Target, New Object() {New MouseEventArgs(MouseButtons.Left, 1, At.X, At.Y, 0)})
        Next
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub StockIsReceivedAndIssuedAndTheMovesAreListed()
        ' The stock item is inserted with a NULL TechId and then given its own UniId as TechId.
        P.Scalar("INSERT INTO istStock (stock_TechId, stock_Name, stock_Price) VALUES (NULL, 'Utalvány', 500); UPDATE istStock SET stock_TechId = stock_UniId")
        Dim f As daldelorStockOwn = Open(Of daldelorStockOwn)("Stock_Command")
        ' Move type, amount, then the stock: the first amount is typed into the box, the others are set by its arrows
        ' alone (the box never clicked), an issue beyond the stock being held at it.
        For Each move As Integer() In {New Integer() {1, 5, 5}, New Integer() {2, 2, 3}, New Integer() {2, 4, 0}, New Integer() {1, 3, 3}}
            Press(f, NavigatorButtons.AddNewBTN)
            C(f, "n_stockmove_stockmovetype_id").SelectedValue = move(0)
            ' Only the amount 5 is typed, with the box focused. The other amounts come from that
            ' many ClickUp calls while the comment box holds the focus.
            If move(1) = 5 Then
                C(f, "stockmove_Amount").Focus()
                Application.DoEvents()
                C(f, "stockmove_Amount").Value = move(1)
            Else
                C(f, "c_stockmove_comment").Focus()
                For i As Integer = 1 To move(1)
                    ClickUp(C(f, "stockmove_Amount"))
                Next
            End If
            ' The amount is left, as the user tabs on (Mono counts the box focused while it shows the next new record).
            C(f, "c_stockmove_comment").Focus()
            Press(f, NavigatorButtons.SaveBTN)
            ' An item whose stock is 0 leaves the list.
            Assert.Equal(If(move(2) > 0, FormStates.Browse, FormStates.NoData), f.FormState)
            ' The office's stock is summed, and 0 when no row is left, so it matches the expected
            ' stock after each move.
            Assert.Equal(move(2), CInt(P.Scalar("SELECT ISNULL(SUM(stockown_Amount), 0) FROM istStockOwn WHERE stockown_office_TechId = 1")))
        Next
        ' A receipt stepped up 2 (3 to 5), then the type changed to an issue: stock and amount start again from 3.
        Press(f, NavigatorButtons.AddNewBTN)
        C(f, "n_stockmove_stockmovetype_id").SelectedValue = 1
        C(f, "c_stockmove_comment").Focus()
        ClickUp(C(f, "stockmove_Amount"))
        ClickUp(C(f, "stockmove_Amount"))
        ' The stock box shows 5 after two steps up from 3 on a receipt.
        Assert.Equal(5, CInt(C(f, "stockown_amount").Value))
        C(f, "n_stockmove_stockmovetype_id").SelectedValue = 2
        ' Switching to an issue puts the stock box back to 3. The two steps that follow make an
        ' issue of 2, so 1 is left.
        Assert.Equal(3, CInt(C(f, "stockown_amount").Value))
        ClickUp(C(f, "stockmove_Amount"))
        ClickUp(C(f, "stockmove_Amount"))
        Press(f, NavigatorButtons.SaveBTN)
        Assert.Equal(1, CInt(P.Scalar("SELECT stockown_Amount FROM istStockOwn WHERE stockown_office_TechId = 1")))
        Assert.Equal(1, CInt(f.ParentTableCM.Current("stockown_Amount")))
        Assert.Empty(Shown)
        Dim list As daldelorStockMove = Open(Of daldelorStockMove)("StockMove_Command")
        ' Five moves were saved: the four in the loop and the one after it.
        Assert.Equal(5, list.ParentTableCM.Count)
        ' A move is marked by a click, by Down and by the tool bar's moves.
        Dim Grid As DataGrid = C(list, "StockMoveGrid")
        ' The grid is clicked on row 1, then moved down by a key and by the tool bar, and the
        ' position is checked after each way.
        ClickRow(Grid, 1)
        Assert.Equal(1, list.ParentTableCM.Position)
        TypeKeys("{DOWN}")
        Assert.Equal(2, list.ParentTableCM.Position)
        Press(list, NavigatorButtons.DownBTN)
        Assert.Equal(3, Grid.CurrentRowIndex)
        ' The signed sum of all moves must equal the stock: 5 - 2 - 3 + 3 - 2 = 1.
        Assert.Equal(1, CInt(P.Scalar("SELECT SUM(stockmove_Amount * stockmovetype_Sign) FROM istStockMove, istStockMoveType WHERE stockmovetype_UniId = stockmove_stockmovetype_UniId")))
    End Sub

    ''' <summary>A cash receipt of a register, as the payment tools write it (EXEC istCashReceiptSP_Insert).</summary>
    Private Sub Receipt(ByVal register As Integer, ByVal day As Date, ByVal amount As Decimal, Optional ByVal invoice As Integer = 0, Optional ByVal supplier As Integer = 0)
        ' The trailing arguments fill @p0 to @p4 in order. The amount goes to both PriceSum and
        ' PriceSumHUF. An invoice or supplier id of 0 means the receipt pays neither.
        P.Scalar("EXEC istCashReceiptSP_Insert @cashrec_cashreg_UniId=@p0, @cashrec_office_TechId=1, @cashrec_user_TechId=1, @cashrec_Name=N'Kiss Anna', @cashrec_PositionNumber='', @cashrec_Item1=N'Befizetés', @cashrec_Date=@p1, @cashrec_PriceSum=@p2, @cashrec_PriceSumHUF=@p2, @cashrec_inv_UniId=@p3, @cashrec_supp_UniId=@p4", register, day, amount, invoice, supplier)
    End Sub

    <Fact>
    Public Sub CashStatementIsMadeWithItsOpeningAndClosingBalance()
        ' Old receipts and statements are removed, so only the three receipts below count.
        P.Scalar("DELETE FROM istCashReceipt; DELETE FROM istCashStatement")
        ' The receipt 20 days ago falls before the window of the statement and so makes up its
        ' opening balance of 1000.
        Receipt(1, Today.AddDays(-20), 1000)
        Receipt(1, Today.AddDays(-3), 500)
        Receipt(2, Today.AddDays(-2), 200)
        ' The menu command's handler has its own name here, so it is passed explicitly.
        Dim f As daldelorCashStatement = Open(Of daldelorCashStatement)("CashStatement_Command", "CashStatement_Command_Click_1")
        Press(f, NavigatorButtons.AddNewBTN)
        ' The window runs from 7 days ago to today. It holds the 500 in register 1 and the 200 in
        ' register 2.
        C(f, "cashstat_DateFrom").Value = Today.AddDays(-7)
        C(f, "cashstat_DateTo").Value = Today
        Press(f, NavigatorButtons.SaveBTN)
        Assert.Equal({"A pénztárjelentés elkészült."}, Shown.ToArray())
        ' The first statement of the year is numbered year/1.
        Assert.Equal(String.Format("{0}/1", Today.Year), CStr(f.ParentTableCM.Current("cashstat_Number")))

        ' Printing fills the screen's dataset, which is read below through its non-public
        ' CashStatementDS property.
        f.NavigatorEvents(New CaltaVik.EventArgs.NavigatorEventTypeEventArg(NavigatorEventTypes.Print, NavigatorButtons.Print))
        Application.DoEvents()
        Dim lines As DataTable = CType(f.GetType.GetProperty("CashStatementDS", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f, Nothing), DataSet).Tables("isvCashStatement")
        ' The table holds two lines, one per receipt in the window.
        Assert.Equal(2, lines.Rows.Count)
        Assert.Equal(1000D, CDec(lines.Rows(0)("Nyitoegyenleg")))
        ' The closing balance is opening plus income minus expense: 1000 + 500 - 200 = 1300.
        Assert.Equal(1300D, CDec(lines.Rows(0)("Zaroegyenleg")))
        Assert.Equal(500D, CDec(lines.Compute("SUM(Bevetel)", "")))
        Assert.Equal(200D, CDec(lines.Compute("SUM(Kiadas)", "")))
        Assert.NotNull(P.Child(Of CaltaVik.daldelorPrintView)())
    End Sub

    <Fact>
    Public Sub CashStatementOverlappingAnotherIsRefused()
        P.Scalar("DELETE FROM istCashStatement")
        Dim f As daldelorCashStatement = Open(Of daldelorCashStatement)("CashStatement_Command", "CashStatement_Command_Click_1")
        ' The first window runs from 10 to 4 days ago and the second from 5 days ago to tomorrow.
        ' They share 5 and 4 days ago.
        For Each first As Integer In {-10, -5}
            Press(f, NavigatorButtons.AddNewBTN)
            C(f, "cashstat_DateFrom").Value = Today.AddDays(first)
            C(f, "cashstat_DateTo").Value = Today.AddDays(first + 6)
            Press(f, NavigatorButtons.SaveBTN)
        Next
        ' The first save is confirmed, the second refused with its message, and only one statement
        ' row is stored.
        Assert.Equal({"A pénztárjelentés elkészült.", "Erre az időszakra már van pénztárjelentés!"}, Shown.ToArray())
        Assert.Equal(1, CInt(P.Scalar("SELECT COUNT(*) FROM istCashStatement")))
    End Sub

    <Fact>
    Public Sub CashFlowShowsWhatInvoicesStillExpectAndTheRegistersHold()
        P.Scalar("DELETE FROM istCashReceipt; DELETE FROM istInvoice; DELETE FROM istSupplier")
        ' The type 1 invoice of 10000 is kept by its id, which a receipt of 4000 pays.
        Dim invoice As Integer = CInt(P.Scalar("EXEC istInvoiceSP_Insert @inv_invtype_UniId=1, @inv_curr_UniId=1, @inv_office_UniId=1, @inv_user_UniId=1, @inv_Name='Kiss Anna', @inv_MakeOutDate=@p0, @inv_Price=10000", Today.AddDays(-5)))
        P.Scalar("EXEC istInvoiceSP_Insert @inv_invtype_UniId=2, @inv_curr_UniId=1, @inv_office_UniId=1, @inv_user_UniId=1, @inv_Name='Nagy Béla', @inv_MakeOutDate=@p0, @inv_Price=3000", Today.AddDays(-5))
        ' The link columns are set to 0 on both invoices, so neither counts as a storno,
        ' correction or advance link.
        P.Scalar("UPDATE istInvoice SET inv_inv_UniId_Storno = 0, inv_inv_UniId_Correction = 0, inv_inv_UniId_Advance = 0, inv_res_TechId = 0")
        Dim supplier As Integer = CInt(P.Scalar("EXEC istSupplierSP_Insert @supp_curr_UniId=1, @supp_office_UniId=1, @supp_user_UniId=1, @supp_Name='Hotel Kft.', @supp_MakeOutDate=@p0, @supp_Price=6000", Today.AddDays(-4)))
        ' The 4000 in register 1 pays the invoice, and the 1000 in register 2 pays the supplier.
        Receipt(1, Today.AddDays(-3), 4000, invoice:=invoice)
        Receipt(2, Today.AddDays(-2), 1000, supplier:=supplier)
        Dim f As daldelorCashFlow = Open(Of daldelorCashFlow)("CashFlow_Command")
        CType(C(f, "btRefresh"), Button).PerformClick()
        Application.DoEvents()
        ' Still expected from customers: 10000 - 4000 = 6000. The 3000 advance is the type 2
        ' invoice, unpaid.
        Assert.Equal(6000D, CDec(C(f, "tbCustomer").Value))
        Assert.Equal(3000D, CDec(C(f, "tbAdvance").Value))
        ' Still owed to the supplier, negative: -(6000 - 1000) = -5000. The registers hold 4000 -
        ' 1000 = 3000.
        Assert.Equal(-5000D, CDec(C(f, "tbSupplier").Value))
        Assert.Equal(3000D, CDec(C(f, "tbCashReceipt").Value))
        ' The summary adds them up: 6000 + 3000 - 5000 + 3000 = 7000.
        Assert.Equal(7000D, CDec(C(f, "tbSummary").Value))
    End Sub

    <Fact>
    Public Sub PostCostingShowsTheIncomeAndCostOfEachReservation()
        P.Scalar("DELETE FROM istInvoice; DELETE FROM istSupplier")
        ' Reservation 9001 runs from today for 7 days, with a program id of 0.
        P.Scalar("INSERT INTO istReservation (res_TechId, res_Number, res_DateFrom, res_DateTo, res_ClientName, res_user_TechId, res_curr_UniId, res_program_UniId) VALUES (9001, 'F-9001', @p0, @p1, 'Kiss Anna', 1, 1, 0)", Today, Today.AddDays(7))
        ' The income invoice of 120000 and the supplier cost of 90000 are both tied to reservation
        ' 9001 by the UPDATE after each insert.
        P.Scalar("EXEC istInvoiceSP_Insert @inv_invtype_UniId=1, @inv_curr_UniId=1, @inv_office_UniId=1, @inv_user_UniId=1, @inv_Name='Kiss Anna', @inv_MakeOutDate=@p0, @inv_Price=120000; UPDATE istInvoice SET inv_res_TechId = 9001", Today)
        P.Scalar("EXEC istSupplierSP_Insert @supp_curr_UniId=1, @supp_office_UniId=1, @supp_user_UniId=1, @supp_Name='Hotel Kft.', @supp_MakeOutDate=@p0, @supp_Price=90000; UPDATE istSupplier SET supp_res_TechId = 9001", Today)
        Dim f As daldelorPostCosting = Open(Of daldelorPostCosting)("PostCosting_Command")
        ' The window of one day on each side of today holds the reservation.
        C(f, "DateFrom").Value = Today.AddDays(-1)
        C(f, "DateTo").Value = Today.AddDays(1)
        CType(C(f, "OKBTN"), Button).PerformClick()
        Application.DoEvents()
        ' The margin of the reservation is income minus cost: 120000 - 90000 = 30000.
        Assert.Equal(30000D, CDec(P.Scalar("SELECT postcost_Margin FROM istPostCosting WHERE postcost_res_Number = 'F-9001'")))
        Assert.NotNull(P.Child(Of CaltaVik.daldelorPrintView)())
    End Sub

    Private Shared Sub Search(ByVal f As DataForm, ByVal field As String, ByVal text As String)
        ' The Search event puts the screen into search mode, the field gets the text, and Seek
        ' runs the search.
        f.NavigatorEvents(New CaltaVik.EventArgs.NavigatorEventTypeEventArg(NavigatorEventTypes.Search, NavigatorButtons.SearchBTN))
        Application.DoEvents()
        C(f, field).Text = text
        f.NavigatorEvents(New CaltaVik.EventArgs.NavigatorEventTypeEventArg(NavigatorEventTypes.Search, NavigatorButtons.SeekBTN))
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub TwoInvoiceItemsAreSavedAndMovedBetween()
        ' The pretence with TechId 501 is what both items pick in the loop.
        P.Scalar("INSERT INTO istPretence (pretence_TechId, pretence_pretencetype_UniId, pretence_Name) VALUES (501, 1, 'Szállás')")
        Dim f As daldelorRealizeService = Open(Of daldelorRealizeService)("RealizeService_Command")
        For Each name As String In {"Apartman", "Buszjegy"}
            Press(f, NavigatorButtons.AddNewBTN)
            C(f, "c_realserv_Name").Text = name
            C(f, "realserv_pretence_TechId").SelectedValue = 501
            C(f, "realserv_vat_TechId").SelectedValue = 1
            C(f, "c_realserv_Code").Text = "6305"
            C(f, "c_realserv_Sign").Text = "db"
            C(f, "realserv_Interior").Checked = True
            Press(f, NavigatorButtons.SaveBTN)
            Assert.Equal(FormStates.Browse, f.FormState)
        Next
        Assert.Equal(2, CInt(P.Scalar("SELECT COUNT(*) FROM istRealizeService WHERE realserv_SysActive = 1 AND realserv_Name IN ('Apartman', 'Buszjegy')")))
        ' TopBTN shows the first item and DownBTN the next, in the order they were saved.
        Press(f, NavigatorButtons.TopBTN)
        Assert.Equal("Apartman", C(f, "c_realserv_Name").Text)
        Press(f, NavigatorButtons.DownBTN)
        Assert.Equal("Buszjegy", C(f, "c_realserv_Name").Text)
        Assert.Empty(Shown)
        Assert.Empty(BRADENO.Tests.TheProgram.Errors)

        ' A part of the name is enough: the search finds the one item and makes it current.
        Search(f, "c_realserv_Name", "Busz")
        Assert.Equal(1, f.SearchResult.Rows.Count)
        Assert.Equal("Buszjegy", CStr(f.ParentTableCM.Current("realserv_Name")))
    End Sub

    <Fact>
    Public Sub InvoiceItemsAndTheEmptyStockMovesAreSwitchedBetween()
        ' The stock moves are deleted so the move list opens empty. Two items with TechIds 711 and
        ' 712 are added so the item screen is not empty.
        P.Scalar("DELETE FROM istStockMove; INSERT INTO istRealizeService (realserv_TechId, realserv_vat_TechId, realserv_Name) VALUES (711, 1, 'Transzfer'), (712, 1, 'Vízum')")
        ' The error reports are counted beforehand, so only reports raised in this test are
        ' compared at the end.
        Dim reports As Integer = BRADENO.Tests.TheProgram.Errors.Count
        Dim items As daldelorRealizeService = Open(Of daldelorRealizeService)("RealizeService_Command")
        ' The move list opens beside the item screen, without closing it the way Open would.
        P.Click("StockMove_Command")
        Dim moves As daldelorStockMove = P.Child(Of daldelorStockMove)()
        ' Activation switches between the two screens three times, with DoEvents after each so the
        ' activation handlers run.
        For n As Integer = 1 To 3
            items.Activate()
            Application.DoEvents()
            moves.Activate()
            Application.DoEvents()
        Next
        ' The empty list clicked, then Tab: nothing ends.
        ClickAt(C(moves, "StockMoveGrid"))
        ' If the screen has no active control, the Tab goes to the form itself.
        PressTab(If(moves.ActiveControl, moves))
        Assert.Equal(reports, BRADENO.Tests.TheProgram.Errors.Count)
    End Sub

    <Fact>
    Public Sub CashRegisterIsMade()
        Dim f As daldelorCashRegister = Open(Of daldelorCashRegister)("CashRegister_Command")
        ' An empty register is refused with the name's mark alone, no error report.
        Dim reports As Integer = BRADENO.Tests.TheProgram.Errors.Count
        Press(f, NavigatorButtons.AddNewBTN)
        Press(f, NavigatorButtons.SaveBTN)
        Assert.Equal(reports, BRADENO.Tests.TheProgram.Errors.Count)
        ' The name box carries a non-empty error mark from the screen's error provider.
        Assert.NotEqual("", f.ErrorProvider.GetError(C(f, "cashreg_Name")))
        ' Mégse drops the refused record before the valid ones are added.
        Press(f, NavigatorButtons.CancelSaveBTN)
        For Each curr As Integer In {2, 3}
            Press(f, NavigatorButtons.AddNewBTN)
            C(f, "cashreg_Name").Text = "Valutapénztár " & curr
            C(f, "cashreg_paymode_UniId").SelectedValue = 1
            ' The two registers differ in currency, 2 and 3. Both use payment mode 1 and the
            ' prefix V.
            C(f, "cashreg_curr_UniId").SelectedValue = curr
            C(f, "cashreg_Prefix").Text = "V"
            Press(f, NavigatorButtons.SaveBTN)
            Assert.Equal(FormStates.Browse, f.FormState)
        Next
        Assert.Equal(2, CInt(P.Scalar("SELECT COUNT(*) FROM istCashRegister WHERE cashreg_SysActive = 1 AND cashreg_Name LIKE 'Valutapénztár %' AND cashreg_Prefix = 'V' AND cashreg_curr_UniId IN (2, 3)")))
        Assert.Equal(reports, BRADENO.Tests.TheProgram.Errors.Count)
    End Sub

    <Fact>
    Public Sub CashRegisterTakesTheOfficeOfItsChosenUser()
        ' A register is made for the office, then given to the cashier of the second office: it is his, in his office.
        P.Scalar("INSERT INTO istOffice (office_TechId, office_SysActive, office_Name, office_center_TechId) VALUES (2, 1, 'Második iroda', 1); INSERT INTO istUser (user_TechId, user_SysActive, user_office_TechId, user_Name) VALUES (2, 1, 2, 'Pénztáros')")
        Dim f As daldelorCashRegister = Open(Of daldelorCashRegister)("CashRegister_Command")
        Dim reports As Integer = BRADENO.Tests.TheProgram.Errors.Count
        Press(f, NavigatorButtons.AddNewBTN)
        C(f, "cashreg_Name").Text = "Második pénztár"
        C(f, "cashreg_paymode_UniId").SelectedValue = 1
        C(f, "cashreg_curr_UniId").SelectedValue = 1
        C(f, "cashreg_Prefix").Text = "M"
        ' Office 1 is picked first and user 2 after it. The saved row must hold user 2 and office
        ' 2, so the user's office overrides the one picked.
        C(f, "cashreg_office_TechId").SelectedValue = 1
        C(f, "cashreg_user_TechId").SelectedValue = 2
        Press(f, NavigatorButtons.SaveBTN)
        Assert.Equal(FormStates.Browse, f.FormState)
        Assert.Equal(New Integer() {2, 2}, New Integer() {CInt(P.Scalar("SELECT cashreg_user_TechId FROM istCashRegister WHERE cashreg_Name = 'Második pénztár'")), CInt(P.Scalar("SELECT cashreg_office_TechId FROM istCashRegister WHERE cashreg_Name = 'Második pénztár'"))})
        Assert.Equal(reports, BRADENO.Tests.TheProgram.Errors.Count)
    End Sub

    <Fact>
    Public Sub CurrencyRateIsSavedOnItsOwnRowOncePerDay()
        ' Rates of currency 2 are removed, so the count below sees only what this test saves.
        P.Scalar("DELETE FROM istCurrencyRate WHERE currrate_curr_UniId = 2")
        Dim reports As Integer = BRADENO.Tests.TheProgram.Errors.Count
        Dim f As daldelorCurrencyRate = Open(Of daldelorCurrencyRate)("CurrencyRate_Command")
        ' The rate and its unit are written beside their up/down buttons, not under them.
        For Each box As String In {"currrate_Rate", "currrate_Amount"}
            Dim parts As Control.ControlCollection = C(f, box).Controls
            ' The first two inner parts of each box must not overlap: the text area and the
            ' up/down buttons sit side by side.
            Assert.False(parts(0).Bounds.IntersectsWith(parts(1).Bounds))
        Next
        ' With no currency only the currency's mark shows; a second EUR rate on the same day is refused.
        Press(f, NavigatorButtons.AddNewBTN)
        Press(f, NavigatorButtons.SaveBTN)
        Assert.Equal(reports, BRADENO.Tests.TheProgram.Errors.Count)
        ' The currency box carries the mark, and no error report is raised.
        Assert.NotEqual("", f.ErrorProvider.GetError(C(f, "currrate_curr_UniId")))
        ' The first rate is saved. The second, on the same day and currency, is refused by a
        ' message, so the screen stays in edit and no new record is started.
        For Each rate As Decimal In {395.5D, 396D}
            C(f, "currrate_curr_UniId").SelectedValue = 2
            C(f, "currrate_Rate").Value = rate
            C(f, "currrate_Amount").Value = 1D
            Press(f, NavigatorButtons.SaveBTN)
            ' AddNewBTN is pressed only after a save that succeeded, so the next rate goes into a
            ' fresh record.
            If f.FormState = FormStates.Browse Then Press(f, NavigatorButtons.AddNewBTN)
        Next
        Assert.Equal(395.5D, CDec(P.Scalar("SELECT currrate_Rate FROM istCurrencyRate WHERE currrate_curr_UniId = 2")))
        Assert.Equal(1, CInt(P.Scalar("SELECT COUNT(*) FROM istCurrencyRate WHERE currrate_curr_UniId = 2")))
        ' Exactly one message was shown, the refusal of the second rate.
        Assert.Equal(1, Shown.Count)
        ' The rate of currency 1 must be 1.
        Assert.Equal(1D, CDec(P.Scalar("SELECT currrate_Rate FROM istCurrencyRate WHERE currrate_curr_UniId = 1")))
        Assert.Equal(reports, BRADENO.Tests.TheProgram.Errors.Count)
    End Sub

    <Fact>
    Public Sub ImportedRateReplacesTodaysRateOfTheCurrency()
        P.Scalar("INSERT INTO istCurrency (curr_SysActive, curr_Name) VALUES (1, 'CHF')")
        Dim chf As Integer = CInt(P.Scalar("SELECT curr_UniId FROM istCurrency WHERE curr_Name = 'CHF'"))
        ' The check procedure is called twice on the same day with two different rates.
        P.Scalar("EXEC istCurrencyRateCheckSP_Insert @currrate_curr_UniId=@p0, @currrate_Rate=410.2, @currrate_Amount=1", chf)
        P.Scalar("EXEC istCurrencyRateCheckSP_Insert @currrate_curr_UniId=@p0, @currrate_Rate=411.7, @currrate_Amount=1", chf)
        ' Only one rate row of the currency remains, and it holds the second rate, 411.7.
        Assert.Equal(1, CInt(P.Scalar("SELECT COUNT(*) FROM istCurrencyRate WHERE currrate_curr_UniId = @p0", chf)))
        Assert.Equal(411.7D, CDec(P.Scalar("SELECT currrate_Rate FROM istCurrencyRate WHERE currrate_curr_UniId = @p0", chf)))
    End Sub

    <Fact>
    Public Sub PretenceIsAddedUnderItsTypeAndFound()
        Dim f As daldelorPretence = Open(Of daldelorPretence)("Pretence_Command")
        Dim tree As TreeView = CType(C(f, "PretenceTreeView"), TreeView)
        Dim bank As TreeNode = Nothing
        ' The top-level node whose text is Bank is found, so the new pretence is made under it.
        For Each n As TreeNode In tree.Nodes
            If n.Text = "Bank" Then bank = n
        Next
        tree.SelectedNode = bank
        Press(f, NavigatorButtons.AddNewBTN)
        C(f, "c_pretence_Name").Text = "Bankköltség"
        Press(f, NavigatorButtons.SaveBTN)
        Assert.Equal(FormStates.Browse, f.FormState)
        ' The saved pretence gets type 5 from the node it was added under.
        Assert.Equal(5, CInt(P.Scalar("SELECT pretence_pretencetype_UniId FROM istPretence WHERE pretence_SysActive = 1 AND pretence_Name = 'Bankköltség'")))
        Assert.Equal("Bankköltség", CStr(f.ParentTableCM.Current("pretence_Name")))

        ' A partial name finds the one saved pretence.
        Search(f, "c_pretence_Name", "Bankk")
        Assert.Equal(1, f.SearchResult.Rows.Count)
    End Sub

    <Fact>
    Public Sub SupplierInvoiceIsSavedWithTheCountryAndPretenceOfItsLedgerNumber()
        ' The pretence with TechId 602 carries ledger number 8111, which the export must write for
        ' this supplier invoice.
        P.Scalar("INSERT INTO istPretence (pretence_TechId, pretence_pretencetype_UniId, pretence_Name, pretence_LedgerNumInterior) VALUES (602, 2, 'Szállásköltség', '8111')")
        Dim pretence As Integer = CInt(P.Scalar("SELECT pretence_UniId FROM istPretence WHERE pretence_TechId = 602"))
        Dim reports As Integer = BRADENO.Tests.TheProgram.Errors.Count
        Dim f As daldelorSupplier = Open(Of daldelorSupplier)("InvoiceSupplierInterior_Command")
        ' An empty save shows the screen's marks, no error report.
        Press(f, NavigatorButtons.AddNewBTN)
        ' The focus passes through the price box to the name box before the empty save, so the
        ' price box is left as a user would leave it.
        C(f, "n_supp_Price").Focus()
        Application.DoEvents()
        C(f, "c_supp_Name").Focus()
        Press(f, NavigatorButtons.SaveBTN)
        Assert.Equal(reports, BRADENO.Tests.TheProgram.Errors.Count)
        Assert.Empty(Shown)
        ' The empty save is refused with a mark on the name box alone, no message and no error
        ' report.
        Assert.NotEqual("", f.ErrorProvider.GetError(C(f, "c_supp_Name")))
        C(f, "c_supp_Name").Text = "Hotel Kft."
        C(f, "n_supp_Price").Text = "6350"
        C(f, "supp_country_UniId").SelectedValue = 1
        C(f, "supp_pretence_UniId").SelectedValue = pretence
        Press(f, NavigatorButtons.SaveBTN)
        Assert.Equal(FormStates.Browse, f.FormState)
        ' The bookkeeping export books it under the interior ledger number of its pretence, as the country is Hungary.
        IO.Directory.CreateDirectory("Kontir")
        IO.File.Copy(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "BookkeepingSending.ini"), "BookkeepingSending.ini", True)
        ' The other documents are removed and bookkeeper 6 is chosen, so only this supplier
        ' invoice is exported. The supplier settings are switched on with their account and
        ' register book.
        P.Scalar("DELETE FROM istInvoice; DELETE FROM istCashReceipt; DELETE FROM istDeliveredElements; UPDATE istCenter SET center_bookkeeper_UniId = 6; UPDATE istBookKeepingConfig SET bookcfg_Supplier = 1, bookcfg_CloseAfter = 1, bookcfg_Supplier_T = '454', bookcfg_SupplierRegisterBook = 'SB'")
        P.CloseChildren()
        P.Click("BookkeepingSending_Command")
        Dim b As daldelorBookkeepingSending = P.Child(Of daldelorBookkeepingSending)()
        C(b, "C1DEFrom").Value = Today.AddDays(-1)
        C(b, "C1DETo").Value = Today
        CType(C(b, "btnStart"), Button).PerformClick()
        Application.DoEvents()
        ' The supplier invoice's line carries the pretence's interior ledger number, 8111.
        Assert.Contains("^field s25     8111", IO.File.ReadAllText("Kontir/kontir.txt"))
        ' Exactly one supplier invoice is recorded as delivered.
        Assert.Equal(1, CInt(P.Scalar("SELECT COUNT(*) FROM istDeliveredElements WHERE de_TableName = 'istSupplier'")))
        Assert.Equal(reports, BRADENO.Tests.TheProgram.Errors.Count)
    End Sub

    <Fact>
    Public Sub BookkeepingExportDeliversEachDocumentOnceWithItsValues()
        ' One output folder for each format the loop below runs.
        For Each folder As String In {"Likvid", "Kontir", "DradeBex"}
            IO.Directory.CreateDirectory(folder)
        Next
        IO.File.Copy(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "BookkeepingSending.ini"), "BookkeepingSending.ini", True)
        P.Scalar("DELETE FROM istCashReceipt; DELETE FROM istInvoice; DELETE FROM istInvoiceDetail; DELETE FROM istSupplier; DELETE FROM istDeliveredElements")
        ' The external advance accounts stay as the seed leaves them (empty).
        P.Scalar("UPDATE istBookKeepingConfig SET bookcfg_Customer = 1, bookcfg_Supplier = 1, bookcfg_CloseAfter = 1, bookcfg_Customer_T = '311', bookcfg_ExternalCustomer_T = '312', bookcfg_Supplier_T = '454', bookcfg_ExternalSupplier_T = '455', bookcfg_Advance_T = '313', bookcfg_Advance_K = '453', bookcfg_CustomerRegisterBook = 'VB', bookcfg_SupplierRegisterBook = 'SB'; UPDATE istCashRegister SET cashreg_BookKeeping = 1, cashreg_Number_T = '3811', cashreg_Number_K = '3811'")
        ' Client 801 is both customer and supplier, with the same code for bookkeeping on both
        ' sides.
        P.Scalar("INSERT INTO istClient (client_TechId, client_SysActive, client_Name, client_Code, client_KeepBookingClientCode, client_ClientBookingCode, client_SupplierBookingCode, client_Client, client_Supplier) VALUES (801, 1, 'Kiss Anna', 'K001', 'K001', 'K001', 'K001', 1, 1)")
        P.Scalar("INSERT INTO istPretence (pretence_TechId, pretence_pretencetype_UniId, pretence_Name, pretence_LedgerNumInterior, pretence_LedgerNumEU, pretence_LedgerNumNonEU, pretence_LedgerNumVAT) VALUES (601, 1, 'Szállás', '9111', '9112', '9113', '467')")
        P.Scalar("INSERT INTO istRealizeService (realserv_TechId, realserv_pretence_TechId, realserv_vat_TechId, realserv_Name, realserv_Interior) VALUES (701, 601, 1, 'Szállásdíj', 1)")
        Dim client As Integer = CInt(P.Scalar("SELECT client_UniId FROM istClient WHERE client_TechId = 801"))
        Dim inv As Integer
        ' Two invoices of 12700 and 25400 are made, each with two items and a receipt that pays it
        ' in full.
        For Each price As Integer In {12700, 25400}
            inv = CInt(P.Scalar("EXEC istInvoiceSP_Insert @inv_invtype_UniId=1, @inv_curr_UniId=1, @inv_office_UniId=1, @inv_user_UniId=1, @inv_client_UniId=@p2, @inv_Name='Kiss Anna', @inv_MakeOutDate=@p0, @inv_FulFilmentDate=@p0, @inv_DeadlineDate=@p0, @inv_Price=@p1", Today, price, client))
            For Each item As String In {"Szoba", "Reggeli"}
                ' Each item's net is the price / 2.54 and its gross the price / 2. For 12700 that
                ' is net 5000 and gross 6350 per item, so the two items add up to 10000 and 12700.
                P.Scalar("INSERT INTO istInvoiceDetail (invdet_inv_UniId, invdet_realserv_UniId, invdet_vat_UniId, invdet_Name, invdet_Amount, invdet_NetPrice, invdet_GrossPrice) SELECT @p0, realserv_UniId, 1, @p2, 1, @p1 / 2.54, @p1 / 2 FROM istRealizeService WHERE realserv_TechId = 701", inv, price, item)
            Next
            Receipt(1, Today, price, invoice:=inv)
        Next
        ' The second invoice's receipt is taken off the invoice and given the pretence instead, so
        ' one receipt pays an invoice and the other is booked by its pretence.
        P.Scalar("UPDATE istCashReceipt SET cashrec_inv_UniId = 0, cashrec_pretence_UniId = (SELECT pretence_UniId FROM istPretence WHERE pretence_TechId = 601) WHERE cashrec_inv_UniId = @p0", inv)
        P.Scalar("UPDATE istInvoice SET inv_inv_UniId_Storno = 0, inv_inv_UniId_Correction = 0, inv_inv_UniId_Advance = 0, inv_res_TechId = 0, inv_VATDate = @p0", Today)
        ' The second invoice is a package invoice with its VAT row.
        P.Scalar("UPDATE istInvoice SET inv_Package = 1 WHERE inv_UniId = @p0; INSERT INTO istInvoiceVAT (invvat_inv_UniId, invvat_vat_UniId, invvat_NetPrice, invvat_VATPrice) VALUES (@p0, 1, 20000, 5400)", inv)
        ' Two supplier invoices are made. The first has today as its original date and the second
        ' NULL.
        For Each original As Object In {Today, DBNull.Value}
            Dim supplier As Integer = CInt(P.Scalar("EXEC istSupplierSP_Insert @supp_curr_UniId=1, @supp_office_UniId=1, @supp_user_UniId=1, @supp_paymode_UniId=2, @supp_client_UniId=@p1, @supp_Name='Kiss Anna', @supp_OriginalNumber='H-1', @supp_MakeOutDate=@p0, @supp_FulFilmentDate=@p0, @supp_DeadlineDate=@p0, @supp_Price=6350, @supp_PriceHUF=6350, @supp_NetPrice=5000, @supp_VATPrice=1350, @supp_VAT_UniId=1", Today, client))
            ' The two detail rows add up to the header: 2000 + 3000 = 5000 net and 540 + 810 =
            ' 1350 VAT.
            P.Scalar("INSERT INTO istSupplierDetail (suppdet_supp_UniId, suppdet_VAT_UniId, suppdet_NetPrice, suppdet_VATPrice) VALUES (@p0, 1, 2000, 540), (@p0, 1, 3000, 810)", supplier)
            P.Scalar("UPDATE istSupplier SET supp_PositionNumber = '', supp_OriginalMakeOutDate = @p1, supp_CurrRateFulFill = 1, supp_VATDate = @p2, supp_confirmed_user_TechId = 1, supp_country_UniId = 1, supp_pretence_UniId = (SELECT pretence_UniId FROM istPretence WHERE pretence_TechId = 601) WHERE supp_UniId = @p0", supplier, original, Today)
        Next

        ' An insurance invoice of the seeded insurer, booked by its own ledger numbers.
        P.Scalar("DELETE FROM istInsuranceInvoice; INSERT INTO istBookkeepingConfigInsurance (bookcfgins_insco_TechId, bookcfgins_LedgerNum_K, bookcfgins_LedgerNum_T, bookcfgins_RegisterBook) VALUES (7, '475', '311', 'BH')")
        P.Scalar("INSERT INTO istInsuranceInvoice (insinv_Name, insinv_Number, insinv_MakeOutDate, insinv_DeadlineDate, insinv_payment_UniId, insinv_Price, insinv_insco_TechId, insinv_curr_UniId) VALUES ('Kiss Anna', 'B0001', @p0, @p0, 1, 8000, 7, 1)", Today)
        P.Scalar("INSERT INTO istInsuranceInvoiceDetail (insinvdet_insinv_UniId, insinvdet_Name, insinvdet_Price, insinvdet_SumPrice) SELECT MAX(insinv_UniId), 'Útlemondás', 8000, 8000 FROM istInsuranceInvoice")

        ' What each format's files hold after the first run: every invoice, supplier invoice, receipt and insurance invoice with its values.
        Dim kontir As String() = {"s35     VB000001/26", "s35     VB000002/26", "s35     SB000001/2026", "s35     SB000002/2026", "s35     BB1", "s35     BB2", "s35     B0001",
                                  "s75     Kiss Anna", "s65     5000"}
        ' Kontir: one record per invoice, with its number, partner, reference, description, VAT rate, net, VAT, VAT ledger and VAT date.
        Dim invoiceRecord As String() = {"s35     VB000002/26", "s75     Kiss Anna", "s40     VB000002/26", "s50     ", "s55     27.00", "s65     20000", "s70     5400", "s30     467", "afadat  " & Today.ToShortDateString}
        ' Each bookkeeper id is mapped to the folder its export writes into. Bookkeepers 1 and 7
        ' share a folder and the same expected values.
        Dim folders As New Dictionary(Of Integer, String) From {{1, "Likvid"}, {6, "Kontir"}, {7, "Likvid"}, {9, "DradeBex"}}
        Dim likvid As String() = {"VB000001/26,Kiss Anna", "VB000002/26,Kiss Anna", "SB00001/26,Kiss Anna", "SB00002/26,Kiss Anna", "BB1,Kiss Anna", "BB2,Kiss Anna", "B0001,Kiss Anna",
                                  "25400,HUF", "VB000002/26,10000,9111,467,2700,27,Szoba,,12700,,12700,1,", "SB00002/26,2000,540,27,,,,2540,9111,467,2540,", "SB00002/26,3000,810,27,,,,3810,9111,467,3810,",
                                  "25400,HUF,27,5400,25400,VB000002/26,,25400,", "6350,HUF,27,1350.00,6350,SB00002/26", ",V,25400,2,", "8000,HUF,,,8000,B0001,,8000,"}
        Dim dradebex As String() = {">VB000001/26<", ">VB000002/26<", ">BB1<", ">BB2<", ">B0001<", ">25400<", ">Kiss Anna<", ">10000<", ">5400<"}
        Dim expected As New Dictionary(Of Integer, String()) From {{1, likvid}, {6, kontir}, {7, likvid}, {9, dradebex}}
        For Each bookkeeper As Integer In folders.Keys
            ' The delivered records are cleared before each bookkeeper, so each one starts from
            ' documents not yet delivered.
            P.Scalar("UPDATE istCenter SET center_bookkeeper_UniId = @p0; DELETE FROM istDeliveredElements", bookkeeper)
            ' Run 1 must write every expected value. Run 2 must write none of them, since all the
            ' documents are already delivered.
            For Each run As Integer In {1, 2}
                ' The folder's old files are removed, so the text read below is only this run's
                ' output.
                For Each old As String In IO.Directory.GetFiles(folders(bookkeeper))
                    IO.File.Delete(old)
                Next
                P.CloseChildren()
                P.Click("BookkeepingSending_Command")
                Dim f As daldelorBookkeepingSending = P.Child(Of daldelorBookkeepingSending)()
                C(f, "C1DEFrom").Value = Today.AddDays(-1)
                C(f, "C1DETo").Value = Today
                CType(C(f, "btnStart"), Button).PerformClick()
                Application.DoEvents()
                Dim written As String = ""
                For Each n As String In Array.FindAll(IO.Directory.GetFiles(folders(bookkeeper)), Function(x) Not x.EndsWith("hibalista.txt"))
                    ' The files are read in code page 1250, so the accented names compare equal.
                    ' The error list is left out of the written text.
                    written &= IO.File.ReadAllText(n, Text.Encoding.GetEncoding(1250))
                Next
                For Each value As String In expected(bookkeeper)
                    If run = 1 Then Assert.Contains(value, written) Else Assert.DoesNotContain(value, written)
                Next
                ' No supplier invoice or receipt is in the error list: their items add up to their totals.
                Dim errors As String = IO.Path.Combine(folders(bookkeeper), "hibalista.txt")
                If IO.File.Exists(errors) Then Assert.DoesNotMatch("Sorszám: (SB|BB)", IO.File.ReadAllText(errors))
                ' DradeBex's invoice and item workbooks begin with their header rows.
                If bookkeeper = 9 Then Assert.Contains(">VSA<", written) : Assert.Contains(">SZAZ<", written)
                If bookkeeper = 6 AndAlso run = 1 Then
                    ' The Kontir text is split into records, and the two customer invoices'
                    ' records are kept. The second one must hold every value of the package
                    ' invoice.
                    Dim records As String() = Array.FindAll(written.Split({"^startrecord"}, StringSplitOptions.None), Function(x) x.Contains("s35     VB"))
                    Assert.Equal(2, records.Length)
                    For Each value As String In invoiceRecord
                        Assert.Contains(value, records(1))
                    Next
                End If
                ' Each invoice, supplier invoice and receipt is delivered once; the second run delivers nothing new.
                For Each table As String In {"istInvoice", "istSupplier", "istCashReceipt"}
                    ' Two distinct invoices, supplier invoices and receipts each, and one
                    ' insurance invoice, are recorded as delivered. Run 2 does not change the
                    ' counts.
                    Assert.Equal(2, CInt(P.Scalar("SELECT COUNT(DISTINCT de_Element_UniId) FROM istDeliveredElements WHERE de_TableName = @p0", table)))
                Next
                Assert.Equal(1, CInt(P.Scalar("SELECT COUNT(DISTINCT de_Element_UniId) FROM istDeliveredElements WHERE de_TableName = 'istInsuranceInvoice'")))
            Next
        Next
        ' Reopened, the screen lists the temporarily closed documents by their numbers, and Lezár closes them.
        Dim reports As Integer = BRADENO.Tests.TheProgram.Errors.Count
        P.CloseChildren()
        P.Click("BookkeepingSending_Command")
        Dim b As daldelorBookkeepingSending = P.Child(Of daldelorBookkeepingSending)()
        Dim Grid As DataGrid = C(b, "dgDeliveredElements")
        ' Every delivered record is a row of the grid, whose first column is read row by row.
        Dim rows As Integer = CInt(P.Scalar("SELECT COUNT(*) FROM istDeliveredElements"))
        ' The grid must have drawn something dark in its first cell, so the rows are shown and not
        ' only held in its data.
        Assert.NotEqual(0, DarkPixels(Grid, 0, 0))
        Dim numbers As New List(Of String)
        For i As Integer = 0 To rows - 1
            numbers.Add(CStr(Grid(i, 0)))
        Next
        Assert.Contains("VB000002", numbers) : Assert.Contains("SB000001/2026", numbers) : Assert.Contains("B1", numbers) : Assert.Contains("B0001", numbers)
        ' Lezár closes the listed documents and empties the grid.
        ClickAt(C(b, "btnClose"))
        ' The grid, empty after it, takes a click and a key with no error report.
        ClickAt(Grid) : PressKey(Grid, Keys.Down)
        Assert.Equal(reports, BRADENO.Tests.TheProgram.Errors.Count)
        ' No delivered record remains, and all seven documents (2 invoices, 2 supplier invoices, 2
        ' receipts, 1 insurance invoice) are marked delivered with today's date.
        Assert.Equal(0, CInt(P.Scalar("SELECT COUNT(*) FROM istDeliveredElements")))
        Assert.Equal(7, CInt(P.Scalar("SELECT COUNT(*) FROM (SELECT inv_DeliveredDate AS d FROM istInvoice WHERE inv_Delivered = 1 UNION ALL SELECT supp_DeliveredDate FROM istSupplier WHERE supp_Delivered = 1 UNION ALL SELECT cashrec_DeliveredDate FROM istCashReceipt WHERE cashrec_Delivered = 1 UNION ALL SELECT insinv_DeliveredDate FROM istInsuranceInvoice WHERE insinv_Delivered = 1) AS x WHERE d = @p0", Today)))
    End Sub

    <Fact>
    Public Sub BookkeepingExportTakesAnInvoiceWithNoCorrectionLink()
        ' An invoice as the reservation booking procedure makes it: no correction link (NULL), one item of a service.
        IO.Directory.CreateDirectory("Kontir")
        IO.File.Copy(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "BookkeepingSending.ini"), "BookkeepingSending.ini", True)
        ' Only this test's documents are exported, and bookkeeper 6 is chosen.
        P.Scalar("DELETE FROM istCashReceipt; DELETE FROM istInvoice; DELETE FROM istInvoiceDetail; DELETE FROM istSupplier; DELETE FROM istInsuranceInvoice; DELETE FROM istDeliveredElements; UPDATE istCenter SET center_bookkeeper_UniId = 6")
        P.Scalar("UPDATE istBookKeepingConfig SET bookcfg_Customer = 1, bookcfg_CloseAfter = 1, bookcfg_Customer_T = '311', bookcfg_CustomerRegisterBook = 'VB'")
        P.Scalar("INSERT INTO istPretence (pretence_TechId, pretence_pretencetype_UniId, pretence_Name, pretence_LedgerNumInterior, pretence_LedgerNumEU, pretence_LedgerNumNonEU, pretence_LedgerNumVAT) VALUES (603, 1, 'Szállás', '9111', '9112', '9113', '467')")
        P.Scalar("INSERT INTO istRealizeService (realserv_TechId, realserv_pretence_TechId, realserv_vat_TechId, realserv_Name, realserv_Interior) VALUES (703, 603, 1, 'Szállásdíj', 1)")
        Dim inv As Integer = CInt(P.Scalar("EXEC istInvoiceSP_Insert @inv_invtype_UniId=1, @inv_curr_UniId=1, @inv_office_UniId=1, @inv_user_UniId=1, @inv_client_UniId=0, @inv_Name='Kiss Anna', @inv_MakeOutDate=@p0, @inv_FulFilmentDate=@p0, @inv_DeadlineDate=@p0, @inv_Price=12700", Today))
        ' The item's net is 10000 and its gross 12700. The net is what the record must carry.
        P.Scalar("INSERT INTO istInvoiceDetail (invdet_inv_UniId, invdet_realserv_UniId, invdet_vat_UniId, invdet_Name, invdet_Amount, invdet_NetPrice, invdet_GrossPrice) SELECT @p0, realserv_UniId, 1, 'Szoba', 1, 10000, 12700 FROM istRealizeService WHERE realserv_TechId = 703", inv)
        ' The correction link is set to NULL after the insert, as the booking procedure leaves it.
        P.Scalar("UPDATE istInvoice SET inv_inv_UniId_Correction = NULL, inv_VATDate = @p1 WHERE inv_UniId = @p0", inv, Today)
        ' Its item is of a flight ticket that names no airline.
        P.Scalar("INSERT INTO istFlightTicket (ft_Number, ft_PositionNumber, ft_NotInvoice) VALUES ('1234567890', '', 0); UPDATE istInvoiceDetail SET invdet_ft_UniId = (SELECT MAX(ft_UniId) FROM istFlightTicket) WHERE invdet_inv_UniId = @p0", inv)
        ' And the storno, made out today, of an invoice made out a year ago.
        Dim original As Integer = CInt(P.Scalar("EXEC istInvoiceSP_Insert @inv_invtype_UniId=1, @inv_curr_UniId=1, @inv_office_UniId=1, @inv_user_UniId=1, @inv_client_UniId=0, @inv_Name='Kiss Anna', @inv_MakeOutDate=@p0, @inv_FulFilmentDate=@p0, @inv_DeadlineDate=@p0, @inv_Price=12700", Today.AddYears(-1)))
        P.Scalar("INSERT INTO istInvoiceDetail (invdet_inv_UniId, invdet_realserv_UniId, invdet_vat_UniId, invdet_Name, invdet_Amount, invdet_NetPrice, invdet_GrossPrice) SELECT @p0, realserv_UniId, 1, 'Szoba', 1, 10000, 12700 FROM istRealizeService WHERE realserv_TechId = 703", original)
        ' The scalar returned by the delete procedure is used as the id of the invoice whose VAT
        ' date is set to today, so the storno falls in today's window.
        P.Scalar("UPDATE istInvoice SET inv_VATDate = @p1 WHERE inv_UniId = @p0", CInt(P.Scalar("EXEC istInvoiceSP_Delete @inv_UniId=@p0", original)), Today)
        P.CloseChildren()
        P.Click("BookkeepingSending_Command")
        Dim f As daldelorBookkeepingSending = P.Child(Of daldelorBookkeepingSending)()
        ' The window is today alone, so the original made out a year ago is not exported, only its
        ' storno.
        C(f, "C1DEFrom").Value = Today
        C(f, "C1DETo").Value = Today
        CType(C(f, "btnStart"), Button).PerformClick()
        Application.DoEvents()
        Dim written As String = IO.File.ReadAllText("Kontir/kontir.txt", Text.Encoding.GetEncoding(1250))
        Assert.Contains("s65     10000", written)
        ' The storno cites the original's number with the original's year.
        Assert.Contains(String.Format("s40     {0}/{1:yy}", P.Scalar("SELECT inv_Number FROM istInvoice WHERE inv_UniId = @p0", original), Today.AddYears(-1)), written)
    End Sub

    <Fact>
    Public Sub BookkeepingExportLeavesNoBlankItemRowAfterACreditedCardAdvance()
        ' A customer invoice of a reservation credits its advance invoice, paid by card (payment mode 5) for a flight
        ' ticket while only the registration fee is booked for such lines: DradeBex leaves out the advance's VAT row,
        ' and the next invoice's item follows it with no blank row in the item workbook.
        IO.Directory.CreateDirectory("DradeBex")
        IO.File.Copy(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "BookkeepingSending.ini"), "BookkeepingSending.ini", True)
        ' Only this test's documents are exported, and bookkeeper 9 is chosen.
        P.Scalar("DELETE FROM istCashReceipt; DELETE FROM istInvoice; DELETE FROM istInvoiceDetail; DELETE FROM istSupplier; DELETE FROM istInsuranceInvoice; DELETE FROM istDeliveredElements; UPDATE istCenter SET center_bookkeeper_UniId = 9")
        P.Scalar("UPDATE istBookKeepingConfig SET bookcfg_Customer = 1, bookcfg_Advance = 1, bookcfg_AdvanceCredit = 1, bookcfg_OnlyRegFeeOnQUALARA = 1, bookcfg_Customer_T = '311', bookcfg_Advance_T = '313', bookcfg_Advance_K = '453', bookcfg_Advance_AFA = '467'")
        P.Scalar("INSERT INTO istPretence (pretence_TechId, pretence_pretencetype_UniId, pretence_Name, pretence_LedgerNumInterior, pretence_LedgerNumVAT) VALUES (604, 1, 'Repülőjegy', '9111', '467'); INSERT INTO istRealizeService (realserv_TechId, realserv_pretence_TechId, realserv_vat_TechId, realserv_Name, realserv_Interior) VALUES (704, 604, 1, 'Repülőjegy', 1)")
        P.Scalar("INSERT INTO istFlightTicket (ft_Number, ft_PositionNumber, ft_NotInvoice) VALUES ('1234567891', '', 0)")
        ' The advance invoice (type 2, by card, its line of the ticket), then two customer invoices, the first of its reservation.
        For Each kind As Integer() In {New Integer() {2, 5, 901}, New Integer() {1, 1, 901}, New Integer() {1, 1, 0}}
            Dim inv As Integer = CInt(P.Scalar("EXEC istInvoiceSP_Insert @inv_invtype_UniId=@p1, @inv_paymode_UniId=@p2, @inv_res_TechId=@p3, @inv_curr_UniId=1, @inv_office_UniId=1, @inv_user_UniId=1, @inv_Name='Kiss Anna', @inv_MakeOutDate=@p0, @inv_FulFilmentDate=@p0, @inv_DeadlineDate=@p0, @inv_Price=12700", Today, kind(0), kind(1), kind(2)))
            ' Only the type 2 advance's item gets the flight ticket. The other items carry 0.
            P.Scalar("INSERT INTO istInvoiceDetail (invdet_inv_UniId, invdet_realserv_UniId, invdet_vat_UniId, invdet_Name, invdet_Amount, invdet_NetPrice, invdet_GrossPrice, invdet_ft_UniId) SELECT @p0, realserv_UniId, 1, 'Jegy', 1, 10000, 12700, CASE WHEN @p1 = 2 THEN (SELECT MAX(ft_UniId) FROM istFlightTicket) ELSE 0 END FROM istRealizeService WHERE realserv_TechId = 704", inv, kind(0))
        Next
        ' The advance alone is made a package with a VAT row of net 10000 and VAT 2700.
        P.Scalar("UPDATE istInvoice SET inv_VATDate = @p0, inv_Package = CASE WHEN inv_invtype_UniId = 2 THEN 1 ELSE 0 END; INSERT INTO istInvoiceVAT (invvat_inv_UniId, invvat_vat_UniId, invvat_NetPrice, invvat_VATPrice) SELECT inv_UniId, 1, 10000, 2700 FROM istInvoice WHERE inv_invtype_UniId = 2", Today)
        P.CloseChildren()
        P.Click("BookkeepingSending_Command")
        Dim f As daldelorBookkeepingSending = P.Child(Of daldelorBookkeepingSending)()
        C(f, "C1DEFrom").Value = Today
        C(f, "C1DETo").Value = Today
        CType(C(f, "btnStart"), Button).PerformClick()
        Application.DoEvents()
        ' The pattern matches a row from its start to its end tag with no data cell in between.
        ' The item workbook must hold no such empty row.
        Assert.DoesNotMatch("<ss:Row>(?:(?!<ss:Data|</ss:Row>)[\s\S])*</ss:Row>", IO.File.ReadAllText("DradeBex/vevotetel.xls"))
    End Sub

    <Fact>
    Public Sub BookkeepingScreenOpensWithNoBookkeepingProgramSet()
        ' The seed names no bookkeeping program (0): the screen opens with no error report.
        Dim reports As Integer = BRADENO.Tests.TheProgram.Errors.Count
        P.Scalar("UPDATE istCenter SET center_bookkeeper_UniId = 0")
        P.CloseChildren()
        P.Click("BookkeepingSending_Command")
        Assert.NotNull(P.Child(Of daldelorBookkeepingSending)())
        Assert.Equal(reports, BRADENO.Tests.TheProgram.Errors.Count)
    End Sub

    <Fact>
    Public Sub BookkeepingExportRunsOnTheSettingsAsShipped()
        ' The settings as the seed leaves them, no account filled; the register is marked for bookkeeping with its own
        ' accounts, the insurer with its own. A receipt of a pretence pays a HUF customer invoice, whose account is such an
        ' empty one.
        For Each folder As String In {"Likvid", "Kontir", "DradeBex"}
            IO.Directory.CreateDirectory(folder)
        Next
        IO.File.Copy(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "BookkeepingSending.ini"), "BookkeepingSending.ini", True)
        ' The bookkeeping settings are replaced by one row of the table's default values. The
        ' insurance settings are remade for insurer 7, and every register is marked for
        ' bookkeeping.
        P.Scalar("DELETE FROM istBookKeepingConfig; INSERT INTO istBookKeepingConfig DEFAULT VALUES; DELETE FROM istBookkeepingConfigInsurance; INSERT INTO istBookkeepingConfigInsurance (bookcfgins_insco_TechId, bookcfgins_LedgerNum_K, bookcfgins_LedgerNum_T, bookcfgins_RegisterBook) VALUES (7, '475', '311', 'BH'); DELETE FROM istCashReceipt; DELETE FROM istInvoice; DELETE FROM istInsuranceInvoice; UPDATE istCashRegister SET cashreg_BookKeeping = 1, cashreg_Number_T = '3811', cashreg_Number_K = '3811'")
        Dim inv As Integer = CInt(P.Scalar("EXEC istInvoiceSP_Insert @inv_invtype_UniId=1, @inv_curr_UniId=1, @inv_office_UniId=1, @inv_user_UniId=1, @inv_client_UniId=0, @inv_Name='Kiss Anna', @inv_MakeOutDate=@p0, @inv_FulFilmentDate=@p0, @inv_DeadlineDate=@p0, @inv_Price=8000", Today))
        ' The receipt of 8000 pays the invoice of 8000 in full, and the statement after it gives
        ' the receipt a pretence too.
        Receipt(1, Today, 8000, invoice:=inv)
        P.Scalar("INSERT INTO istPretence (pretence_pretencetype_UniId, pretence_Name, pretence_LedgerNumInterior) VALUES (1, 'Szállás', '9111'); UPDATE istCashReceipt SET cashrec_pretence_UniId = (SELECT MAX(pretence_UniId) FROM istPretence)")
        P.Scalar("INSERT INTO istInsuranceInvoice (insinv_Name, insinv_Number, insinv_MakeOutDate, insinv_DeadlineDate, insinv_payment_UniId, insinv_Price, insinv_insco_TechId, insinv_curr_UniId) VALUES ('Kiss Anna', 'B0001', @p0, @p0, 1, 8000, 7, 1)", Today)
        P.Scalar("INSERT INTO istInsuranceInvoiceDetail (insinvdet_insinv_UniId, insinvdet_Name, insinvdet_Price, insinvdet_SumPrice) SELECT MAX(insinv_UniId), 'Útlemondás', 8000, 8000 FROM istInsuranceInvoice")
        ' Foreign supplier invoices switched on with their account, their register book left empty, and one such invoice.
        P.Scalar("DELETE FROM istSupplier; DELETE FROM istDeliveredElements; UPDATE istBookKeepingConfig SET bookcfg_ExternalSupplier = 1, bookcfg_ExternalSupplier_T = '455'")
        ' The SK prefix is what the supplier invoice's number is looked for by in the written
        ' files.
        Dim supplier As Integer = CInt(P.Scalar("EXEC istSupplierSP_Insert @Prefix='SK', @supp_curr_UniId=1, @supp_office_UniId=1, @supp_user_UniId=1, @supp_paymode_UniId=2, @supp_client_UniId=0, @supp_Name=N'Tóth Ödön', @supp_OriginalNumber='H-1', @supp_MakeOutDate=@p0, @supp_OriginalMakeOutDate=@p0, @supp_FulFilmentDate=@p0, @supp_DeadlineDate=@p0, @supp_VATDate=@p0, @supp_Price=6350, @supp_PriceHUF=6350, @supp_NetPrice=5000, @supp_VATPrice=1350, @supp_VAT_UniId=1, @supp_CurrRateFulFill=1, @supp_country_UniId=1, @supp_confirmed_user_TechId=1, @supp_pretence_UniId=@p1", Today, P.Scalar("SELECT MAX(pretence_UniId) FROM istPretence")))
        P.Scalar("INSERT INTO istSupplierDetail (suppdet_supp_UniId, suppdet_VAT_UniId, suppdet_NetPrice, suppdet_VATPrice) VALUES (@p0, 1, 5000, 1350)", supplier)
        ' Each format runs in turn on its own folder, emptied first, with the center switched to
        ' that bookkeeper.
        For Each bookkeeper As Integer In {1, 6, 7, 9}
            Dim folder As String = If(bookkeeper = 6, "Kontir", If(bookkeeper = 9, "DradeBex", "Likvid"))
            For Each old As String In IO.Directory.GetFiles(folder)
                IO.File.Delete(old)
            Next
            P.Scalar("UPDATE istCenter SET center_bookkeeper_UniId = @p0", bookkeeper)
            P.CloseChildren()
            P.Click("BookkeepingSending_Command")
            Dim f As daldelorBookkeepingSending = P.Child(Of daldelorBookkeepingSending)()
            C(f, "C1DEFrom").Value = Today
            C(f, "C1DETo").Value = Today
            CType(C(f, "btnStart"), Button).PerformClick()
            Application.DoEvents()
            ' No error list may be written for any format on these settings.
            Assert.False(IO.File.Exists(IO.Path.Combine(folder, "hibalista.txt")))
            Dim written As String = ""
            For Each n As String In IO.Directory.GetFiles(folder)
                written &= IO.File.ReadAllText(n, Text.Encoding.GetEncoding(1250))
            Next
            Assert.Contains("BB1", written)
            Assert.Contains("B0001", written)
            ' The foreign supplier invoice too, in the formats that write supplier invoices.
            If bookkeeper <> 9 Then Assert.Contains("SK0000", written)
            ' Kontir's file is in the code page its header names (1250): the partner's accented name reads back.
            If bookkeeper = 6 Then Assert.Contains("^codepage     1250", written) : Assert.Contains("s75     Tóth Ödön", written)
        Next
    End Sub

End Class

End Namespace
