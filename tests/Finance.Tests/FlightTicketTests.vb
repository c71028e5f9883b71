Imports Xunit

Namespace Global.Finance.Tests

    ''' <summary>Flight tickets (Foglalás ▸ Repülőjegyek) in the started program.</summary>
    <Collection("Globals")>
    Public Class FlightTicketTests
        Implements IDisposable

        Private ReadOnly P As New FinanceProgram()

        Public Sub Dispose() Implements IDisposable.Dispose
            P.Dispose()
        End Sub

        ''' <summary>An issued Galileo ticket, not invoiced, and the screen opened as its menu item does.</summary>
        Private Function OpenWithTicket() As Finance.daldelorFlightTicket
            P.Scalar("INSERT INTO istFlightTicket (ft_Type, ft_Number, ft_PassangerName, ft_Route, ft_qualara_UniId, ft_curr_UniId, ft_inv_UniId, ft_office_TechId, ft_MakeOutDate, ft_ExchangeNumber, " &
                     "ft_Price, ft_PriceExtra, ft_PriceHUF, ft_TAX, ft_TAXExtra, ft_RegistrationFee, ft_HandlingFee, ft_Discount, ft_DiscountPercent, ft_Discount2) " &
                     "VALUES ('N', N'1234567890', N'KOVACS/JANOS', N'BUD-LHR', 1, 1, 0, 1, GETDATE(), N'', 100, 0, 100, 20, 0, 0, 0, 0, 0, 0)")
            Return P.Open(New Finance.daldelorFlightTicket(CaltaVik.Enums.SupportedQUALARA.Galileo))
        End Function

        <Fact>
        Public Sub SeededTicketShowsInItsList()
            Dim Screen As Finance.daldelorFlightTicket = OpenWithTicket()

            Assert.Equal(1, Screen.ParentView.Count)
            Assert.Equal("1234567890", CStr(Screen.ParentView(0)("ft_Number")))
            ' Its active box, a column the grid makes for its list, is drawn ticked (black pixels in the cell).
            Dim Grid As DataGrid = CType(FinanceProgram.Member(Screen, "FlightTicketGrid"), DataGrid)
            Dim Columns As GridColumnStylesCollection = Grid.TableStyles("istFlightTicket").GridColumnStyles
            Assert.True(DarkPixels(Grid, 0, Columns.IndexOf(Columns("ft_SysActive"))) > 0)
            Assert.Empty(P.Shown)
        End Sub

        <Fact>
        Public Sub TicketIsRefunded()
            Dim Screen As Finance.daldelorFlightTicket = OpenWithTicket()
            Dim B As Button = CType(FinanceProgram.Member(Screen, "RefundButton"), Button)
            B.PerformClick()
            Application.DoEvents()

            Assert.Equal("R", CStr(P.Scalar("SELECT ft_Type FROM istFlightTicket WHERE ft_SysActive = 0 AND ft_Number = N'1234567890'")))
            Assert.Equal(1, CInt(P.Scalar("SELECT COUNT(*) FROM istFlightTicket WHERE ft_SysActive = 1 AND ft_Type = 'N' AND ft_Number = N'1234567890'")))
            Assert.DoesNotContain(P.Shown, Function(s) s.StartsWith("ErrorForm"))
        End Sub

        ''' <summary>A field of the screen filled as the user does (entered, given its value).</summary>
        Private Shared Sub Fill(ByVal Screen As Object, ByVal Name As String, ByVal Value As Object)
            Dim Field As Object = FinanceProgram.Member(Screen, Name)
            Field.Focus()
            If TypeOf Field Is ComboBox Then Field.SelectedValue = Value Else If TypeOf Value Is String Then Field.Text = Value Else Field.Value = Value
        End Sub

        ''' <summary>A button clicked on its page.</summary>
        Private Shared Sub Click(ByVal Screen As Object, ByVal Name As String)
            Dim B As Button = CType(FinanceProgram.Member(Screen, Name), Button)
            BRADENO.Tests.TheProgram.ShowTab(B)
            B.Focus()
            B.PerformClick()
        End Sub

        ''' <summary>
        ''' On the Amadeus WTDS screen (a ticket there as the import leaves it), a ticket typed by hand is saved by
        ''' Új and Ok, listed, modified and shown again on reopening; Új then Mégse leaves no record.
        ''' </summary>
        <Fact>
        Public Sub TicketIsTypedOnAmadeusWTDS()
            P.Scalar("INSERT INTO istFlightTicket (ft_Type, ft_Number, ft_PassangerName, ft_qualara_UniId, ft_curr_UniId, ft_inv_UniId, ft_office_TechId, ft_MakeOutDate, ft_ImportFile, ft_Price, ft_PriceHUF, ft_TAX) " &
                     "VALUES ('N', N'1111111111', N'NAGY/PETER', 5, 1, 0, 1, GETDATE(), N'WTDS0001.XML', 100, 100, 0)")
            Dim Screen As Finance.daldelorFlightTicket = P.Open(New Finance.daldelorFlightTicket(SupportedQUALARA.AmadeusWTDS))
            ClickRow(FinanceProgram.Member(Screen, "FlightTicketGrid"), 0)
            FinanceProgram.Press(Screen, NavigatorButtons.AddNewBTN)
            Fill(Screen, "c_ft_Number", "4444444444") : Fill(Screen, "CheckDigitNE", 4444444444L Mod 7) : Fill(Screen, "c_ft_PassangerName", "SZABO/ANNA")
            Fill(Screen, "n_ft_Price", 5000D) : Fill(Screen, "n_ft_airlines_UniId", 1)
            Click(Screen, "AddNewTaxBTN") : Fill(Screen, "fttax_Type", "HU") : Fill(Screen, "fttax_Amount", 10D) : Click(Screen, "SaveTaxBTN")
            Click(Screen, "AddNewBTN") : Fill(Screen, "ftseg_ArrivalCode", 2) : Fill(Screen, "ftseg_AirlineQUALARA", "FR") : Fill(Screen, "ftseg_DepartureDate", Today.AddDays(7)) : Fill(Screen, "ftseg_Class", "Y") : Click(Screen, "SaveBTN")
            Click(Screen, "AddPaymentBTN") : Fill(Screen, "ftpay_paymode_UniId", 1) : Fill(Screen, "ftpay_Amount", 5010D) : Click(Screen, "SavePaymentBTN")
            Screen.NavigatorEvents(New CaltaVik.EventArgs.NavigatorEventTypeEventArg(NavigatorEventTypes.Edit, NavigatorButtons.SaveBTN))
            Dim Saved As Object = P.Scalar("SELECT ft_UniId FROM istFlightTicket WHERE ft_Number = N'4444444444' AND ft_PassangerName = N'SZABO/ANNA' AND ft_Price = 5000")
            Assert.Equal(New Integer() {1, 1, 1}, New Integer() {CInt(P.Scalar("SELECT COUNT(*) FROM istFlightTicketTax WHERE fttax_ft_UniId = @p0", Saved)),
                CInt(P.Scalar("SELECT COUNT(*) FROM istFlightTicketSegments WHERE ftseg_ft_UniId = @p0", Saved)), CInt(P.Scalar("SELECT COUNT(*) FROM istFlightTicketPayment WHERE ftpay_ft_UniId = @p0", Saved))})
            Assert.Equal(2, Screen.ParentView.Count)
            Assert.True(CType(FinanceProgram.Member(P.Main, "Modify_Command"), C1.Win.C1Command.C1Command).Enabled)
            FinanceProgram.Press(Screen, NavigatorButtons.ModifyBTN)
            Fill(Screen, "c_ft_Comment", "Modositva")
            Screen.NavigatorEvents(New CaltaVik.EventArgs.NavigatorEventTypeEventArg(NavigatorEventTypes.Edit, NavigatorButtons.SaveBTN))
            Assert.Equal("Modositva", CStr(P.Scalar("SELECT ft_Comment FROM istFlightTicket WHERE ft_UniId = @p0", Saved)))
            FinanceProgram.Press(Screen, NavigatorButtons.AddNewBTN)
            Fill(Screen, "c_ft_Number", "5555555555")
            FinanceProgram.Press(Screen, NavigatorButtons.CancelSaveBTN)
            Assert.Equal(2, CInt(P.Scalar("SELECT COUNT(*) FROM istFlightTicket")))
            Screen.Close()
            Screen = P.Open(New Finance.daldelorFlightTicket(SupportedQUALARA.AmadeusWTDS))
            Assert.Equal(2, Screen.ParentView.Count)
            Assert.DoesNotContain(P.Shown, Function(m) m.StartsWith("ErrorForm"))
        End Sub

        ''' <summary>An imported and a typed ticket, stored with neither import file nor exchange number, are modified and saved; one is refunded.</summary>
        <Fact>
        Public Sub ImportedAndTypedTicketsAreModified()
            For Each Ticket As String In New String() {"2222222222", "3333333333"}
                P.Scalar("INSERT INTO istFlightTicket (ft_Type, ft_Number, ft_PassangerName, ft_Route, ft_qualara_UniId, ft_curr_UniId, ft_inv_UniId, ft_office_TechId, ft_user_TechId, ft_airlines_UniId, ft_MakeOutDate, " &
                         "ft_Price, ft_PriceExtra, ft_PriceHUF, ft_TAX, ft_TAXExtra, ft_RegistrationFee, ft_HandlingFee, ft_Discount, ft_DiscountPercent, ft_Discount2) " &
                         "VALUES ('N', N'" & Ticket & "', N'KOVACS/JANOS', N'BUD-LHR', 1, 1, 0, 1, 1, 1, GETDATE(), 100, 0, 100, 20, 0, 0, 0, 0, 0, 0)")
            Next
            P.Scalar("UPDATE istFlightTicket SET ft_ImportFile = N'AIR0001.AIR' WHERE ft_Number = N'2222222222'")
            P.Scalar("UPDATE istFlightTicket SET ft_HandlingFee = 800 WHERE ft_Number = N'3333333333'")
            Dim Screen As Finance.daldelorFlightTicket = P.Open(New Finance.daldelorFlightTicket(CaltaVik.Enums.SupportedQUALARA.Galileo))
            Dim Fee As C1.Win.C1Input.C1TextBox = CType(FinanceProgram.Member(Screen, "ft_HandlingFee"), C1.Win.C1Input.C1TextBox)
            Dim RegFee As Control = CType(FinanceProgram.Member(Screen, "n_ft_RegistrationFee"), Control)
            ' Keresés straight after opening, the other ticket's number and a part of the name typed into its empty fields, Ok: that
            ' ticket is found with no report (the procedure took no search field; the fields showed the current ticket and took the typing).
            FinanceProgram.Press(Screen, NavigatorButtons.SearchBTN)
            ClickAt(FinanceProgram.Member(Screen, "c_ft_Number")) : TypeKeys("2222222222")
            ClickAt(FinanceProgram.Member(Screen, "c_ft_PassangerName")) : TypeKeys("kovacs")
            FinanceProgram.Press(Screen, NavigatorButtons.SeekBTN)
            Assert.Equal(FormStates.Browse, Screen.FormState)
            Assert.Equal(New String() {"3333333333", "2222222222"}, New String() {CStr(Screen.ParentView(0)("ft_Number")), CStr(Screen.ParentTableCM.Current("ft_Number"))})
            ' Each chosen by a click in the list (row 2 also by Down from row 1).
            Dim Grid As DataGrid = CType(FinanceProgram.Member(Screen, "FlightTicketGrid"), DataGrid)
            ClickRow(Grid, 0)
            TypeKeys("{DOWN}")
            Assert.Equal(1, Screen.ParentTableCM.Position)
            ' Keresés after the click, then its Mégse: the list chooses by a click again.
            FinanceProgram.Press(Screen, NavigatorButtons.SearchBTN)
            Screen.NavigatorEvents(New CaltaVik.EventArgs.NavigatorEventTypeEventArg(NavigatorEventTypes.Search, NavigatorButtons.CancelSearchBTN))
            Dim Put As Action(Of String, Object) = Sub(Name As String, Value As Object) Fill(Screen, Name, Value)
            Dim Push As Action(Of String) = Sub(Name As String) Click(Screen, Name)
            For i As Integer = 0 To 1
                ClickRow(Grid, i)
                Assert.Equal(i, Screen.ParentTableCM.Position)
                FinanceProgram.Press(Screen, NavigatorButtons.ModifyBTN)
                If CStr(Screen.ParentTableCM.Current("ft_Number")) = "3333333333" Then
                    ' The handling fee shows beside the registration fee and counts in the total; a new fee is saved.
                    Assert.Equal(RegFee.Top, Fee.Top)
                    Assert.True(Fee.Left >= RegFee.Right)
                    Assert.Equal(800D, CDec(Fee.Value))
                    Assert.Equal(920D, CDec(CType(FinanceProgram.Member(Screen, "TogetherTB"), C1.Win.C1Input.C1TextBox).Value))
                    ' Two taxes, two segments and a payment are added on their pages, one of each changed; an empty
                    ' new tax or segment is refused by its Mentés, then filled in.
                    For Each Tax As String In New String() {"HU", "XY"}
                        Push("AddNewTaxBTN") : Push("SaveTaxBTN") : Put("fttax_Type", Tax) : Put("fttax_Amount", 10D) : Push("SaveTaxBTN")
                    Next
                    ' Hozzáadás then Mégse on a list with lines leaves no new line (tax, segment, payment, also after Esc).
                    Push("AddNewTaxBTN") : Push("CancelTaxBTN")
                    ' The line clicked is the one changed (tax 1, segment 1, payment 1).
                    ClickRow(FinanceProgram.Member(Screen, "TaxGrid"), 0)
                    Push("ModifyTaxBTN") : Put("fttax_Amount", 25D) : Push("SaveTaxBTN")
                    Dim Airline As ComboBox = CType(FinanceProgram.Member(Screen, "ftseg_AirlineQUALARA"), ComboBox)
                    For Each Seat As String In New String() {"Y", "C"}
                        Push("AddNewBTN") : Push("SaveBTN") : Put("ftseg_ArrivalCode", 2)
                        ' An airline code not in the list, typed and left by Tab, ends nothing, nor does Mentés (it is marked as missing).
                        Airline.Focus() : TypeKeys("ZZ") : PressTab(Airline) : Push("SaveBTN")
                        Put("ftseg_AirlineQUALARA", "FR") : Put("ftseg_DepartureDate", Today.AddDays(7)) : Put("ftseg_Class", Seat) : Push("SaveBTN")
                    Next
                    Push("AddNewBTN") : Push("CancelBTN")
                    ClickRow(FinanceProgram.Member(Screen, "SegmentsGrid"), 0)
                    Push("ModifyBTN") : Put("ftseg_Class", "F") : Push("SaveBTN")
                    For Each Amount As Decimal In New Decimal() {3000D, 200D}
                        Push("AddPaymentBTN") : Put("ftpay_paymode_UniId", 1) : Put("ftpay_Amount", Amount)
                        ' Esc while a payment is typed leaves the ticket in edit.
                        PressKey(Screen.ActiveControl, Keys.Escape)
                        Assert.Equal(FormStates.Modify, Screen.FormState)
                        Push("SavePaymentBTN")
                    Next
                    Push("AddPaymentBTN") : PressKey(Screen.ActiveControl, Keys.Escape) : Push("CancelPaymentBTN")
                    ClickRow(FinanceProgram.Member(Screen, "PaymentGrid"), 0)
                    Push("ModifyPaymentBTN") : Put("ftpay_Amount", 3500D) : Push("SavePaymentBTN")
                    ' Módosítás, a value typed, then Mégse gives back the old tax, segment and payment.
                    Push("ModifyTaxBTN") : ClickAt(FinanceProgram.Member(Screen, "fttax_Amount")) : TypeKeys("7777") : Push("CancelTaxBTN")
                    Push("ModifyBTN") : ClickAt(FinanceProgram.Member(Screen, "ftseg_Class")) : TypeKeys("{END}+{HOME}W") : Push("CancelBTN")
                    Push("ModifyPaymentBTN") : ClickAt(FinanceProgram.Member(Screen, "ftpay_Amount")) : TypeKeys("9999") : Push("CancelPaymentBTN")
                    Fee.Value = 500D
                End If
                FinanceProgram.Member(Screen, "c_ft_Comment").Text = "Módosítva"
                ' Saved from the toolbar as the user does (the tax page's fields, with no tax, are not left).
                Screen.NavigatorEvents(New CaltaVik.EventArgs.NavigatorEventTypeEventArg(NavigatorEventTypes.Edit, NavigatorButtons.SaveBTN))
            Next
            Assert.Equal(2, CInt(P.Scalar("SELECT COUNT(*) FROM istFlightTicket WHERE ft_Type = 'N' AND ft_Comment = N'Módosítva'")))
            Assert.Equal(500D, CDec(P.Scalar("SELECT ft_HandlingFee FROM istFlightTicket WHERE ft_Number = N'3333333333' AND ft_Type = 'N'")))
            Dim Saved As Object = P.Scalar("SELECT ft_UniId FROM istFlightTicket WHERE ft_Number = N'3333333333' AND ft_Type = 'N'")
            Assert.Equal("HU", CStr(P.Scalar("SELECT fttax_Type FROM istFlightTicketTax WHERE fttax_ft_UniId = @p0 AND fttax_Amount = 25", Saved)))
            Assert.Equal(35D, CDec(P.Scalar("SELECT SUM(fttax_Amount) FROM istFlightTicketTax WHERE fttax_ft_UniId = @p0 AND fttax_Type IN ('HU', 'XY')", Saved)))
            Assert.Equal(2, CInt(P.Scalar("SELECT COUNT(*) FROM istFlightTicketSegments WHERE ftseg_ft_UniId = @p0 AND ftseg_arrivalairport_UniId = 2 AND ftseg_Class IN ('F', 'C')", Saved)))
            Assert.Equal(3700D, CDec(P.Scalar("SELECT SUM(ftpay_Amount) FROM istFlightTicketPayment WHERE ftpay_ft_UniId = @p0 AND ftpay_paymode_UniId = 1 AND ftpay_Amount IN (3500, 200)", Saved)))
            ' The route shown after the segments is the one saved.
            Assert.Equal("BUD->VIE,BUD->VIE", CStr(P.Scalar("SELECT ft_Route FROM istFlightTicket WHERE ft_UniId = @p0", Saved)))
            ' Shown again on reopening.
            Screen.Close()
            Screen = P.Open(New Finance.daldelorFlightTicket(CaltaVik.Enums.SupportedQUALARA.Galileo))
            For i As Integer = 0 To 1
                If CStr(Screen.ParentView(i)("ft_Number")) = "3333333333" Then Screen.ParentTableCM.Position = i
            Next
            Assert.Equal(New Integer() {2, 2, 2}, New Integer() {FinanceProgram.Member(Screen, "FlightTicketTaxView").Count, FinanceProgram.Member(Screen, "FlightTicketSegmentsView").Count, FinanceProgram.Member(Screen, "PaymentView").Count})
            Assert.Equal("VIE", CStr(FinanceProgram.Member(Screen, "FlightTicketSegmentsView")(1)("arrivalairport_Code")))
            Assert.Equal(2, CInt(CType(FinanceProgram.Member(Screen, "ftseg_ArrivalCode"), ComboBox).SelectedValue))
            ' The payment's mode is shown and kept when the payment is modified.
            Assert.Equal(1, CInt(CType(FinanceProgram.Member(Screen, "ftpay_paymode_UniId"), ComboBox).SelectedValue))
            FinanceProgram.Press(Screen, NavigatorButtons.ModifyBTN)
            Push("ModifyPaymentBTN") : Put("ftpay_Amount", 3200D) : Push("SavePaymentBTN")
            Screen.NavigatorEvents(New CaltaVik.EventArgs.NavigatorEventTypeEventArg(NavigatorEventTypes.Edit, NavigatorButtons.SaveBTN))
            Assert.Equal(3400D, CDec(P.Scalar("SELECT SUM(ftpay_Amount) FROM istFlightTicketPayment WHERE ftpay_ft_UniId = @p0 AND ftpay_paymode_UniId = 1", Saved)))

            CType(FinanceProgram.Member(Screen, "RefundButton"), Button).PerformClick()
            Application.DoEvents()
            Assert.Equal(1, CInt(P.Scalar("SELECT COUNT(*) FROM istFlightTicket WHERE ft_SysActive = 0 AND ft_Type = 'R'")))
            Assert.DoesNotContain(P.Shown, Function(m) m.StartsWith("ErrorForm"))
        End Sub

    End Class

End Namespace
