Imports Xunit

Namespace Global.Finance.Tests

    ''' <summary>The customer invoice screen as the Pénzügy menu opens it, in the running program.</summary>
    <Collection("Globals")>
    Public Class InvoiceTests
        Implements IDisposable

        Private ReadOnly P As New FinanceProgram()

        Public Sub Dispose() Implements IDisposable.Dispose
            P.Dispose()
        End Sub

        ''' <summary>A new invoice of the kind with two items (27% and 5% VAT), saved through the screen.</summary>
        Private Function NewInvoice(ByVal Kind As CaltaVik.Enums.InvoiceType) As Finance.daldelorInvoice
            Dim Screen As Finance.daldelorInvoice = P.Open(New Finance.daldelorInvoice(Kind))
            FinanceProgram.Press(Screen, NavigatorButtons.AddNewBTN)
            FinanceProgram.Member(Screen, "c_inv_Name").Text = "Kovács Kft."
            AddItem(Screen, "Szallas", 1, 1000, 1270)
            ' Tab from line 1's last cell goes on to line 2's first (it once went into the line's keys).
            TypeKeys("{TAB}2{TAB}Utazas{TAB}1{TAB}2000{TAB}2100")
            FinanceProgram.Press(Screen, NavigatorButtons.SaveBTN)
            Return Screen
        End Function

        ''' <summary>
        ''' An item typed by keys into the grid's new line, which stays in its cell until the next line or Ok (its name without
        ''' accents: Mono's X11 key lookup once crashed natively on an accented letter typed).
        ''' </summary>
        Private Shared Sub AddItem(ByVal Screen As Finance.daldelorInvoice, ByVal Name As String, ByVal vat As Integer, ByVal Net As Decimal, ByVal Gross As Decimal)
            ClickRow(CType(FinanceProgram.Member(Screen, "DetailGrid"), DataGrid), CType(FinanceProgram.Member(Screen, "DetailView"), DataView).Count, 0)
            TypeKeys(vat & "{TAB}" & Name & "{TAB}1{TAB}" & Net & "{TAB}" & Gross)
        End Sub

        ''' <summary>
        ''' After an invoice saved with line 1's VAT typed and Tab (its name), a list row clicked and Új, the new invoice's
        ''' name cell clicked takes the name typed (the edit box left shown over it took the click, and the grid went to the VAT).
        ''' </summary>
        <Fact>
        Public Sub NewInvoicesLineTakesTheClickOnItsCell()
            Dim Screen As Finance.daldelorInvoice = P.Open(New Finance.daldelorInvoice(CaltaVik.Enums.InvoiceType.InlandCustomer))
            FinanceProgram.Press(Screen, NavigatorButtons.AddNewBTN)
            FinanceProgram.Member(Screen, "c_inv_Name").Text = "Kovács Kft."
            AddItem(Screen, "Szallas", 1, 1000, 1270)
            Dim Lines As DataGrid = CType(FinanceProgram.Member(Screen, "DetailGrid"), DataGrid)
            ClickRow(Lines, 0, 0)
            TypeKeys("1{TAB}")
            FinanceProgram.Press(Screen, NavigatorButtons.SaveBTN)
            ClickRow(CType(FinanceProgram.Member(Screen, "InvoiceGrid"), DataGrid), 0)
            FinanceProgram.Press(Screen, NavigatorButtons.AddNewBTN)
            FinanceProgram.Member(Screen, "c_inv_Name").Text = "Nagy Bt."
            ClickRow(Lines, 0, 1)
            TypeKeys("Utazas")
            FinanceProgram.Press(Screen, NavigatorButtons.SaveBTN)
            Assert.Equal("Utazas", CStr(P.Scalar("SELECT invdet_Name FROM istInvoiceDetail JOIN istInvoice ON inv_UniId = invdet_inv_UniId WHERE inv_Name = N'Nagy Bt.'")))
        End Sub

        ''' <summary>Both items of the invoice reach the database through the screen's SqlCommandBuilder.</summary>
        <Fact>
        Public Sub InvoiceOfEachKindIsSavedWithTwoItemsAndItsVAT()
            Dim Prefixes() As String = {"VB", "VK", "EB", "EK", "DB", "DK", "TB", "TK"}
            For Kind As Integer = 0 To 7
                Dim Screen As Finance.daldelorInvoice = NewInvoice(CType(Kind, CaltaVik.Enums.InvoiceType))
                Dim id As Integer = CInt(Screen.ParentTableCM.Current("inv_UniId"))
                Assert.True(id > 0, Prefixes(Kind))
                Assert.StartsWith(Prefixes(Kind), CStr(P.Scalar("SELECT inv_Number FROM istInvoice WHERE inv_UniId = " & id)))
                Assert.Equal(2, CInt(P.Scalar("SELECT COUNT(*) FROM istInvoiceDetail WHERE invdet_inv_UniId = " & id)))
                Assert.Equal(3370D, CDec(P.Scalar("SELECT inv_Price FROM istInvoice WHERE inv_UniId = " & id)))
                Assert.Equal(270D, CDec(P.Scalar("SELECT invvat_VATPrice FROM istInvoiceVAT WHERE invvat_vat_UniId = 1 AND invvat_inv_UniId = " & id)))
                Assert.Equal(100D, CDec(P.Scalar("SELECT invvat_VATPrice FROM istInvoiceVAT WHERE invvat_vat_UniId = 2 AND invvat_inv_UniId = " & id)))
            Next
        End Sub

        <Fact>
        Public Sub InvoiceIsShownPaidByACashReceiptAndCancelled()
            Dim Screen As Finance.daldelorInvoice = NewInvoice(CaltaVik.Enums.InvoiceType.InlandCustomer)
            Dim id As Integer = CInt(Screen.ParentTableCM.Current("inv_UniId"))

            Screen.NavigatorEvents(New CaltaVik.EventArgs.NavigatorEventTypeEventArg(NavigatorEventTypes.Print, NavigatorButtons.PrintViewBTN))
            Application.DoEvents()
            Assert.NotNull(P.Child(Of CaltaVik.daldelorPrintView)())
            Assert.Equal(2, CInt(P.Scalar("SELECT COUNT(*) FROM istInvoiceVAT WHERE invvat_inv_UniId = " & id)))

            P.Child(Of CaltaVik.daldelorPrintView)().Close()
            Application.DoEvents()
            CType(FinanceProgram.Member(Screen, "PayInBTN"), Button).PerformClick()
            Application.DoEvents()
            Dim Pay As Finance.FinanceTool2Invoice = P.Child(Of Finance.FinanceTool2Invoice)()
            CType(FinanceProgram.Member(Pay, "CashReceiptBTN"), Button).PerformClick()
            Application.DoEvents()
            Assert.Equal(3370D, CDec(P.Scalar("SELECT SUM(cashrec_PriceSum) FROM istCashReceipt WHERE cashrec_inv_UniId = " & id)))
            Assert.False(IsDBNull(P.Scalar("SELECT inv_PaymentDate FROM istInvoice WHERE inv_UniId = " & id)))

            Screen.ParentTableCM.Position = Screen.ParentView.Find(CObj(id))
            FinanceProgram.Press(Screen, NavigatorButtons.DeleteBTN)
            Dim Storno As Object = P.Scalar("SELECT inv_UniId FROM istInvoice WHERE inv_inv_UniId_Storno = " & id)
            Assert.Equal(CInt(Storno), CInt(P.Scalar("SELECT inv_inv_UniId_Storno FROM istInvoice WHERE inv_UniId = " & id)))
            Assert.Equal(-3370D, CDec(P.Scalar("SELECT inv_Price FROM istInvoice WHERE inv_UniId = " & CInt(Storno))))
            Assert.Equal(2, CInt(P.Scalar("SELECT COUNT(*) FROM istInvoiceDetail WHERE invdet_GrossPrice < 0 AND invdet_inv_UniId = " & CInt(Storno))))
        End Sub

        <Fact>
        Public Sub InvoiceIsFoundByItsName()
            Dim Screen As Finance.daldelorInvoice = NewInvoice(CaltaVik.Enums.InvoiceType.InlandCustomer)
            Dim id As Integer = CInt(Screen.ParentTableCM.Current("inv_UniId"))
            FinanceProgram.Press(Screen, NavigatorButtons.SearchBTN)
            FinanceProgram.Member(Screen, "c_inv_Name").Text = "Kovács"
            FinanceProgram.Press(Screen, NavigatorButtons.SeekBTN)

            Assert.Equal(1, Screen.SearchResult.Rows.Count)
            Assert.Equal(id, CInt(Screen.ParentTableCM.Current("inv_UniId")))

            ' Keresés straight after opening the screen (its record in edit once a field of it is left, as the program's opening leaves
            ' its first field), a click into the name field, the name typed: the grid took the search row and the click ended it.
            Dim Again As Finance.daldelorInvoice = P.Open(New Finance.daldelorInvoice(CaltaVik.Enums.InvoiceType.InlandCustomer))
            ClickAt(CType(FinanceProgram.Member(Again, "c_inv_Number"), Control))
            ClickAt(CType(FinanceProgram.Member(Again, "c_inv_Address"), Control))
            FinanceProgram.Press(Again, NavigatorButtons.SearchBTN)
            ClickAt(CType(FinanceProgram.Member(Again, "c_inv_Name"), Control))
            TypeKeys("Kov")
            FinanceProgram.Press(Again, NavigatorButtons.SeekBTN)
            Assert.Equal(id, CInt(Again.ParentTableCM.Current("inv_UniId")))
            Assert.Equal(CaltaVik.Enums.FormStates.Browse, Again.FormState)
            Assert.DoesNotContain(P.Shown, Function(m) m.StartsWith("ErrorForm"))
        End Sub

        ''' <summary>Two invoices saved one after the other on one screen each get their VAT rows, and so does the storno of one (negated).</summary>
        <Fact>
        Public Sub TwoInvoicesOnOneScreenAndAStornoHaveTheirVAT()
            Dim Screen As Finance.daldelorInvoice = NewInvoice(CaltaVik.Enums.InvoiceType.InlandCustomer)
            ' Módosítás and Ok on it keeps each line's VAT (line 1 took line 2's).
            FinanceProgram.Press(Screen, NavigatorButtons.ModifyBTN)
            FinanceProgram.Press(Screen, NavigatorButtons.SaveBTN)
            FinanceProgram.Press(Screen, NavigatorButtons.AddNewBTN)
            FinanceProgram.Member(Screen, "c_inv_Name").Text = "Nagy Bt."
            AddItem(Screen, "Szallas", 1, 1000, 1270)
            FinanceProgram.Press(Screen, NavigatorButtons.SaveBTN)
            For Each Name As String In New String() {"Kovács Kft.", "Nagy Bt."}
                Assert.Equal(270D, CDec(P.Scalar("SELECT SUM(invvat_VATPrice) FROM istInvoiceVAT, istInvoice WHERE invvat_vat_UniId = 1 AND invvat_inv_UniId = inv_UniId AND inv_Name = N'" & Name & "'")))
            Next

            ' Opened again, the list's row 2 (Kovács, the lower number) is chosen by a click and by Down, and is the one modified.
            Dim Again As Finance.daldelorInvoice = P.Open(New Finance.daldelorInvoice(CaltaVik.Enums.InvoiceType.InlandCustomer))
            Dim Grid As DataGrid = CType(FinanceProgram.Member(Again, "InvoiceGrid"), DataGrid)
            ClickRow(Grid, 1)
            Assert.Equal("Kovács Kft.", CStr(Again.ParentTableCM.Current("inv_Name")))
            ClickRow(Grid, 0)
            TypeKeys("{DOWN}")
            Assert.Equal("Kovács Kft.", CStr(Again.ParentTableCM.Current("inv_Name")))
            FinanceProgram.Press(Again, NavigatorButtons.ModifyBTN)
            FinanceProgram.Member(Again, "c_inv_Name").Text = "Kovács Zrt."
            FinanceProgram.Press(Again, NavigatorButtons.SaveBTN)
            Assert.Equal(2, CInt(P.Scalar("SELECT COUNT(*) FROM istInvoice WHERE inv_Name IN (N'Kovács Zrt.', N'Nagy Bt.')")))
            ' Új after a click in the list, then Mégse; Új again, a name typed, Ok: saved with that name, the others kept.
            FinanceProgram.Press(Again, NavigatorButtons.AddNewBTN)
            FinanceProgram.Press(Again, NavigatorButtons.CancelSaveBTN)
            ClickRow(Grid, 0)
            Assert.Equal("Nagy Bt.", CStr(Again.ParentTableCM.Current("inv_Name")))
            ' A click in the list, the print view opened and closed before Új.
            ClickRow(Grid, 1)
            Again.NavigatorEvents(New CaltaVik.EventArgs.NavigatorEventTypeEventArg(NavigatorEventTypes.Print, NavigatorButtons.PrintViewBTN))
            Application.DoEvents()
            P.Child(Of CaltaVik.daldelorPrintView)().Close()
            Application.DoEvents()
            ' The focus is off the screen's controls then, on the screens' area, as the window manager leaves it (the tests' display has none).
            Dim Xplat As Type = GetType(Control).Assembly.GetType("System.Windows.Forms.XplatUI")
            Xplat.GetMethod("SetFocus", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).Invoke(Nothing, New Object() {Again.Parent.Handle})
            FinanceProgram.Press(Again, NavigatorButtons.AddNewBTN)
            ClickAt(CType(FinanceProgram.Member(Again, "c_inv_Name"), Control))
            TypeKeys("Kiss Kft.")
            FinanceProgram.Press(Again, NavigatorButtons.SaveBTN)
            Assert.Equal(3, CInt(P.Scalar("SELECT COUNT(*) FROM istInvoice WHERE inv_Name IN (N'Kovács Zrt.', N'Nagy Bt.', N'Kiss Kft.')")))
            Assert.Equal(3, CInt(P.Scalar("SELECT COUNT(*) FROM istInvoice")))
            Assert.DoesNotContain(P.Shown, Function(m) m.StartsWith("ErrorForm"))
            ' The cell clicked before the print view takes a click again (no old edit box left over it).
            ClickRow(Grid, 1)
            Assert.Equal("Nagy Bt.", CStr(Again.ParentTableCM.Current("inv_Name")))
            Again.Close()

            Dim id As Integer = CInt(P.Scalar("SELECT inv_UniId FROM istInvoice WHERE inv_Name = N'Nagy Bt.'"))
            Screen.ParentTableCM.Position = Screen.ParentView.Find(CObj(id))
            FinanceProgram.Press(Screen, NavigatorButtons.DeleteBTN)
            Assert.Equal(-270D, CDec(P.Scalar("SELECT invvat_VATPrice FROM istInvoiceVAT, istInvoice WHERE invvat_inv_UniId = inv_UniId AND inv_inv_UniId_Storno = " & id & " AND inv_UniId <> " & id)))
        End Sub

        ''' <summary>
        ''' On a new invoice the user opens the uninvoiced flight tickets (then the low-cost bookings),
        ''' ticks two and hands them on: they become the invoice's items as the centre's options say, and each is
        ''' marked with its invoice (a booking's Számla: button opens it).
        ''' </summary>
        <Fact>
        Public Sub TicketsAndLowCostBookingsBecomeInvoiceItems()
            P.Scalar("INSERT INTO istRealizeService (realserv_TechId, realserv_SysActive, realserv_vat_TechId, realserv_Name) VALUES (901, 1, 1, N'Repülőjegy'); " &
                     "INSERT INTO istRealizeService (realserv_TechId, realserv_SysActive, realserv_vat_TechId, realserv_Name) VALUES (902, 1, 5, N'Illeték'); " &
                     "UPDATE istCenter SET center_ftpricerealserv_TechId = 901, center_fttaxrealserv_TechId = 902, center_fprealserv_TechId = 901, " &
                     "center_FTinvoiceNumber = 1, center_FTinvoicePassanger = 1, center_FPinvoiceNumber = 1, center_FPinvoiceRoute = 1")
            For Each n As String In New String() {"1111111111", "2222222222"}
                P.Scalar("INSERT INTO istFlightTicket (ft_Type, ft_Number, ft_PassangerName, ft_qualara_UniId, ft_curr_UniId, ft_inv_UniId, ft_office_TechId, ft_MakeOutDate, ft_Price, ft_PriceHUF, ft_TAX) " &
                         "VALUES ('N', N'" & n & "', N'KOVACS/JANOS', 1, 1, 0, 1, GETDATE(), 12700, 12700, 3000)")
                P.Scalar("INSERT INTO istFapadTicket (fp_LCC, fp_BookDate, fp_curr_UniId, fp_GTotal, fp_Route, fp_airline_UniId, fp_Way, fp_ElectronicTicket, fp_NotInvoice, fp_InvoiceBill, fp_paymode_UniId, fp_office_TechId, fp_curr_UniId_Foreign, fp_ForeignGTotal, fp_TAX, fp_ServiceFee, fp_Segments, fp_LTkDay, fp_ImportDate) " &
                         "VALUES (N'L" & n.Substring(0, 5) & "', GETDATE(), 1, 25400, N'BUD-LTN', 1, 0, 0, 0, 0, 1, 1, 1, 0, 0, 0, 0, GETDATE(), GETDATE())")
            Next
            ' Two euro tickets, offered to a euro invoice only, their tax and fee (in forints) pasted at the ticket's rate.
            For Each n As String In New String() {"3333333333", "4444444444"}
                P.Scalar("INSERT INTO istFlightTicket (ft_Type, ft_Number, ft_PassangerName, ft_qualara_UniId, ft_curr_UniId, ft_inv_UniId, ft_office_TechId, ft_MakeOutDate, ft_Price, ft_PriceHUF, ft_TAX, ft_HandlingFee) " &
                         "VALUES ('N', N'" & n & "', N'KOVACS/JANOS', 1, 2, 0, 1, GETDATE(), 100, 40000, 6000, 800)")
            Next

            Dim Ids As New List(Of Integer)
            For Each Kind As String In New String() {"FlightTicketBTN", "FapadTicketBTN", "FlightTicketBTN EUR"}
                Dim Screen As Finance.daldelorInvoice = P.Open(New Finance.daldelorInvoice(IIf(Kind.EndsWith("EUR"), CaltaVik.Enums.InvoiceType.ForeignCustomer, CaltaVik.Enums.InvoiceType.InlandCustomer)))
                Kind = Kind.Split(" "c)(0)
                FinanceProgram.Press(Screen, NavigatorButtons.AddNewBTN)
                FinanceProgram.Member(Screen, "c_inv_Name").Text = "Kovács János"
                CType(FinanceProgram.Member(Screen, Kind), Button).PerformClick()
                Application.DoEvents()
                If Kind = "FlightTicketBTN" Then
                    CType(FinanceProgram.Member(Screen, "FlightTicketMenu"), ContextMenuStrip).Items(0).PerformClick()
                    Application.DoEvents()
                End If
                Dim List As CaltaVik.DataForm = CType(Array.Find(P.Main.MdiChildren, Function(f) f.GetType.Name.EndsWith("Ticket")), CaltaVik.DataForm)
                Assert.Equal(2, List.ParentView.Count)
                If Kind = "FlightTicketBTN" AndAlso Ids.Count = 0 Then
                    ' The tool bar's Keresés, the other ticket's number and a part of the name typed into its empty fields, Ok: that
                    ' ticket is found (from an invoice the fields showed the current ticket and took the typing, then saved or invoiced).
                    FinanceProgram.Press(List, NavigatorButtons.SearchBTN)
                    ClickAt(FinanceProgram.Member(List, "c_ft_Number")) : TypeKeys("1111111111")
                    ClickAt(FinanceProgram.Member(List, "c_ft_PassangerName")) : TypeKeys("kovacs")
                    FinanceProgram.Press(List, NavigatorButtons.SeekBTN)
                    Assert.Equal(New Object() {FormStates.Browse, "1111111111", "KOVACS/JANOS"}, New Object() {List.FormState, List.ParentTableCM.Current("ft_Number"), List.ParentTableCM.Current("ft_PassangerName")})
                End If
                If Kind = "FapadTicketBTN" Then
                    ' The low-cost bookings ticked by clicks in their first column: row 1's tick (the cell current from the opening)
                    ' by one, row 2's by two (the first chooses the row); the tick clicked last is still in its cell at Paste.
                    For Each Row As Integer In New Integer() {0, 1, 1}
                        ClickRow(CType(FinanceProgram.Member(List, "DataGrid1"), DataGrid), Row, 0)
                    Next
                Else
                    ' The flight tickets ticked by clicks in their tick column, two on each (the first chooses the cell); the
                    ' tick clicked last is still in its cell at Paste.
                    Dim Grid As DataGrid = CType(FinanceProgram.Member(List, "FlightTicketGrid"), DataGrid)
                    Dim Columns As GridColumnStylesCollection = Grid.TableStyles("istFlightTicket").GridColumnStyles
                    For Each Row As Integer In New Integer() {0, 0, 1, 1}
                        ClickRow(Grid, Row, Columns.IndexOf(Columns("selected")))
                    Next
                End If
                ' The toolbar's Paste.
                Assert.True(FinanceProgram.Member(P.Main, "Paste_Command").Enabled, Kind)
                List.NavigatorEvents(New CaltaVik.EventArgs.NavigatorEventTypeEventArg(NavigatorEventTypes.Close, NavigatorButtons.InsertBTN))
                Application.DoEvents()
                FinanceProgram.Press(Screen, NavigatorButtons.SaveBTN)
                Ids.Add(CInt(Screen.ParentTableCM.Current("inv_UniId")))
                Screen.Close()
            Next

            Assert.Equal(2, CInt(P.Scalar("SELECT COUNT(*) FROM istFlightTicket WHERE ft_inv_UniId = " & Ids(0))))
            Assert.Equal(31400D, CDec(P.Scalar("SELECT inv_Price FROM istInvoice WHERE inv_UniId = " & Ids(0))))
            Assert.Equal(1, CInt(P.Scalar("SELECT COUNT(*) FROM istInvoiceDetail WHERE invdet_inv_UniId = " & Ids(0) & " AND invdet_NetPrice = 10000 AND invdet_Name = N'1111111111 KOVACS/JANOS'")))
            Assert.Equal(5400D, CDec(P.Scalar("SELECT invvat_VATPrice FROM istInvoiceVAT WHERE invvat_vat_UniId = 1 AND invvat_inv_UniId = " & Ids(0))))
            Assert.Equal(2, CInt(P.Scalar("SELECT COUNT(*) FROM isvFapadTicket WHERE inv_UniId = " & Ids(1))))
            Assert.Equal(1, CInt(P.Scalar("SELECT COUNT(*) FROM istInvoiceDetail WHERE invdet_inv_UniId = " & Ids(1) & " AND invdet_Name = N'L11111 BUD-LTN'")))
            Assert.Equal(2, CInt(P.Scalar("SELECT COUNT(*) FROM istFlightTicket WHERE ft_curr_UniId = 2 AND ft_inv_UniId = " & Ids(2))))
            Assert.Equal(234D, CDec(P.Scalar("SELECT inv_Price FROM istInvoice WHERE inv_curr_UniId = 2 AND inv_UniId = " & Ids(2))))
            Assert.Equal(2, CInt(P.Scalar("SELECT COUNT(*) FROM istInvoiceDetail WHERE invdet_GrossPrice = 15 AND invdet_inv_UniId = " & Ids(2))))
            Assert.DoesNotContain(P.Shown, Function(m) m.StartsWith("ErrorForm"))

            ' Neither lists as uninvoiced any more; the booking's "Számla:" button opens its invoice.
            Assert.Equal(0, P.Open(New Finance.daldelorFlightTicket(CaltaVik.Enums.SupportedQUALARA.Galileo)).ParentView.Count)
            Dim Bookings As CaltaVik.DataForm = CType(System.Reflection.Assembly.Load("Reservation").CreateInstance("Reservation.daldelorFapadTicket", False, System.Reflection.BindingFlags.Default, Nothing, New Object() {CaltaVik.Enums.FormTypes.Insert}, Nothing, Nothing), CaltaVik.DataForm)
            P.Open(Bookings)
            Assert.Equal(0, Bookings.ParentView.Count)
            FinanceProgram.Member(Bookings, "InvoicedTooBTN").Checked = True
            Application.DoEvents()
            CType(FinanceProgram.Member(Bookings, "InvoiceBTN"), Button).PerformClick()
            Application.DoEvents()
            Dim Invoice As Finance.daldelorInvoice = P.Child(Of Finance.daldelorInvoice)()
            Assert.Equal(Ids(1), CInt(Invoice.ParentTableCM.Current("inv_UniId")))
        End Sub

        ''' <summary>The flight ticket options are confirmed with the route alone ticked (so the airline code and the remark).</summary>
        <Fact>
        Public Sub FlightTicketOptionsTakeTheRouteAlone()
            Dim Options As New Finance.daldelorSetFlightTicketInvoice
            Options.Show()
            FinanceProgram.Member(Options, "center_FTInvoiceRoute").Checked = True
            CType(FinanceProgram.Member(Options, "OkButton"), Button).PerformClick()
            Assert.Equal(DialogResult.OK, Options.DialogResult)
        End Sub

        ''' <summary>An e-invoice line of a 27% item, as the VAT table holds the rate: the rate in percent and the gross unit price.</summary>
        <Fact>
        Public Sub EInvoiceLineShowsTheVATRateAndTheGrossUnitPrice()
            Dim DS As New Finance.InvoiceDS
            CaltaVik.Globals.ExecuteReader("SELECT vat_UniId, vat_TechId, vat_Name, vat_Multiply FROM istVAT WHERE vat_UniId = 1", Nothing, DS.istVAT)
            DS.istInvoiceDetail.Rows.Add(1, 7, Nothing, 1, "Szallas", 1D, 1000D, 1270D, "db", 270D)
            Dim Doc As New Xml.XmlDocument
            Doc.AppendChild(Doc.CreateElement("szamla"))
            Call New Finance.EInvoiceDetailXmlBuilder(Doc, DS, 7).Build()
            Assert.Equal(27D, CDec(Doc.DocumentElement("tetelek")("tetel")("afakulcs").InnerText))
            Assert.Equal(1270D, CDec(Doc.DocumentElement("tetelek")("tetel")("bruttoegysegar").InnerText))
        End Sub

    End Class

End Namespace
