' Turns invoice rows into bookkeeping export items, one pass per invoice type. SaveInvoiceDS loads
' either the open invoice rows (res_TechId = 0) or the rows of one credited advance invoice,
' checks and price-corrects them, then copies each row into many instance fields and hands the
' result to AfterSaving. Those fields, the running sums, actualId, actualRow, old_Id, isFirstItem
' and rowIndex are shared by every helper the loop calls. This is why CreditAdvanceInvoice and
' SaveInsurance are wrapped in snapshot-and-restore blocks, and why CheckErrors and BeforeSaving
' run at the top of each row, before the fields are reset. FirstWordAfter shortens item
' descriptions on flight-ticket lines.
Imports System.Data.SqlClient
Imports C1.Win.C1Input
Imports C1.Win.C1Command

Partial Public MustInherit Class BookkeepingSending
    Inherits CaltaVik.AbstractModel

    ''' <summary>
    ''' Returns True only when CheckBeforeSending yields at least one row, because ret is set inside
    ''' the loop; Nothing or an empty array returns False and skips LogSending. Date parameters
    ''' equal to Nothing (the default Date) and an inv_Number of Nothing mean "take the value from
    ''' the row"; otherwise the argument overrides the row for every item. Handles invoiceType 0 and
    ''' 1 as advance invoices and 4 and 5 through the region-based ledger branch.
    ''' </summary>
    Private Function SaveInvoiceDS(ByVal invoiceType As Integer, ByVal res_TechId As Integer, ByVal inv_FulFilmentDate As Date, ByVal inv_MakeoutDate As Date, ByVal inv_DeadlineDate As Date, ByVal oldPartnerAzonosito As String, ByVal inv_Number As String) As Boolean
        Dim rows As DataRow()
        Dim ret As Boolean
        Dim Data As New Hashtable
        ret = False

        ' The second argument tells SetInvoiceType whether this is a normal run (no reservation
        ' given) or a credit run.
        SetInvoiceType(invoiceType, (res_TechId = 0))
        If res_TechId = 0 Then
            ' Clearing first keeps rows from an earlier call out of the new fill.
            DirectCast(DS, BookkeepingDS).isvBookkeeping_Invoice.Clear()
            'kiszámlázandó elemek összedolgozása
            InvoiceDA.Fill(DirectCast(DS, BookkeepingDS).isvBookkeeping_Invoice)

            ' CheckBeforeSending may return Nothing, in which case the whole loop and the logging
            ' are skipped.
            rows = CheckBeforeSending(invoiceType)

            Me.CorrectPrices(rows)
        Else
            DirectCast(DS, BookkeepingDS).isvBookkeeping_InvoiceCredited.Clear()
            ' The reservation parameter must be set before Fill, so the credited adapter loads
            ' only that reservation's rows.
            InvoiceCreditedDA.SelectCommand.Parameters("@res_TechId").Value = res_TechId
            Me.InvoiceCreditedDA.Fill(DirectCast(DS, BookkeepingDS).isvBookkeeping_InvoiceCredited)

            rows = CheckBeforeSending(invoiceType, res_TechId)

            Me.CorrectPrices(rows)
        End If
        If (res_TechId = 0) Then
            ' Only a normal run resets the closed-element counter for this type; a credit run
            ' leaves it as it is.
            Me.ClosedElementsNumber(invoiceType) = 0
        End If
        Me.type = invoiceType
        If Not rows Is Nothing Then
            If res_TechId = 0 Then
                ' Progress notifications are raised only for normal runs: InitSaving sends the row
                ' count, and one PerformStep follows each row.
                Me.StatusText += " kigyűjtése folyamatban..."
                Data.Add("Cmd", "InitSaving")
                Data.Add("StatusText", StatusText)
                Data.Add("Count", rows.Length)
                Me.NotifyAll(Data)
            End If

            Dim i As Integer = 0
            ' Sign multiplier applied to the net, VAT and gross amounts: -1 for "original items"
            ' lines of a correction invoice, +1 otherwise. It is declared outside the loop, so a
            ' correction line that matches no marker keeps the previous row's sign.
            Dim itemCorrectionSulyozo As Integer = 1
            ' Running totals and row-tracking fields start from zero for every call.
            OsszegSum = 0
            OsszegHUFSum = 0
            checkSum = 0
            actualId = 0
            actualRow = Nothing
            old_Id = 0
            isFirstItem = True

            ' This gives the first row's CheckErrors and BeforeSaving a freshly initialised field
            ' set; isFirstItem marks that first pass.
            Me.InitFields()

            For Each row As DataRow In rows
                ' actualId already points to the new row, while the other fields still hold the
                ' previous row's values when CheckErrors and BeforeSaving run.
                actualId = row("inv_UniId")

                Me.CheckErrors(invoiceType, False)
                Me.BeforeSaving(invoiceType)
                isFirstItem = False
                actualRow = row
                Me.InitFields()
                Me.inv_UniId = row("inv_UniId")
                If Not IsDBNull(row("inv_Name")) Then Me.EloadoNev = CaltaVik.Globals.RemoveEnterAndTab(CStr(row("inv_Name")))
                ' The year suffix uses the last two digits of the four-digit year: number 1234
                ' made out in 2019 becomes "1234/19". A non-Nothing inv_Number argument replaces
                ' the whole value.
                Me.forrasazonosito = CStr(IIf(inv_Number = Nothing, row("inv_Number") & "/" & CDate(row("inv_MakeoutDate")).Year.ToString.Substring(2, 2), inv_Number))
                If Not IsDBNull(row("inv_Price")) Then Me.osszeg = row("inv_Price")
                If Not IsDBNull(row("inv_Discount")) Then Me.Kedvezmeny = row("inv_Discount")

                If Not IsDBNull(row("inv_ReservationNumber")) Then Me.Reservationszam = row("inv_ReservationNumber")
                If Not IsDBNull(row("inv_PositionNumber")) Then Me.InvoicePositionNumber = row("inv_PositionNumber")

                ' The row date goes through ToShortDateString and back through CDate, which drops
                ' any time part; the argument, when given, is used as is.
                Me.TeljesitesiIdoszakTol = CDate(IIf(inv_FulFilmentDate = Nothing, CType(row("inv_FulFilmentDate"), Date).ToShortDateString, inv_FulFilmentDate))
                ' The row date is passed through ToShortDateString and back through CDate, which
                ' drops any time part.
                Me.makeoutdate = CDate(IIf(inv_MakeoutDate = Nothing, CType(row("inv_MakeOutDate"), Date).ToShortDateString, inv_MakeoutDate.ToShortDateString))
                Me.RealservCountryType = GetRealservCountryType(row)

                ' On correction invoices, the line's description prefix decides the sign. The
                ' match is case-insensitive, the marker must start the text, and the misspelled
                ' variants are accepted too.
                If Not IsDBNull(row("inv_inv_UniId_Correction")) AndAlso row("inv_inv_UniId_Correction") <> 0 Then
                    Dim originalChar() As String = {"Eredeti tételek:", "Erdeti tételek:", "Edeti tételek:", "Eredeti tételk:", "Eredeti ttelek:"}
                    Dim correctionChar() As String = {"Helyes tételek:", "Helys tételek:", "Hejes tételek:", "Helyes tételk:", "Helyes ttelek:"}


                    For Each original As String In originalChar
                        For Each correct As String In correctionChar
                            If row("invdet_Name").ToString.ToLower.IndexOf(original.ToLower) = 0 Then
                                itemCorrectionSulyozo = -1
                            ElseIf row("invdet_Name").ToString.ToLower.IndexOf(correct.ToLower) = 0 Then
                                itemCorrectionSulyozo = 1
                            End If
                        Next
                    Next
                Else
                    itemCorrectionSulyozo = 1
                End If

                ' Net amount is unit net times quantity, rounded, then signed: 10.4 × 3 = 31.2
                ' gives 31, or -31 on an original-items line. Math.Round rounds halves to even.
                If Not IsDBNull(row("invdet_NetPrice")) Then Me.netaosszeg = itemCorrectionSulyozo * Math.Round(row("invdet_NetPrice") * row("invdet_amount"))
                ' Customer invoices take the revenue ledger from whichever region flag is True
                ' first (interior, EU, non-EU). The VAT ledger is set only when the non-EU flag is
                ' explicitly False, so a DBNull flag leaves it unset.
                If invoiceType = 4 Or invoiceType = 5 Then
                    If Not IsDBNull(row("realserv_Interior")) AndAlso row("realserv_Interior") = True Then
                        Me.LedgerNumber1 = row("pretence_LedgerNumInterior")
                    ElseIf Not IsDBNull(row("realserv_EU")) AndAlso row("realserv_EU") = True Then
                        Me.LedgerNumber1 = row("pretence_LedgerNumEU")
                    ElseIf Not IsDBNull(row("realserv_NonEU")) AndAlso row("realserv_NonEU") = True Then
                        Me.LedgerNumber1 = row("pretence_LedgerNumNonEU")
                    End If
                    If Not IsDBNull(row("pretence_LedgerNumVAT")) AndAlso Not IsDBNull(row("realserv_NonEU")) AndAlso row("realserv_NonEU") = False Then
                        Me.LedgerNumber2 = row("pretence_LedgerNumVAT")
                        Me.AfaFokonyviszam2 = row("pretence_LedgerNumVAT")
                    End If

                    If invoiceType = 4 Then
                        ' The config table is read from its first row, so it must hold at least
                        ' one row.
                        Me.Jogcim = DirectCast(DS, BookkeepingDS).istBookKeepingConfig.Rows(0)("bookcfg_Customer_T")
                    ElseIf invoiceType = 5 Then
                        Me.Jogcim = DirectCast(DS, BookkeepingDS).istBookKeepingConfig.Rows(0)("bookcfg_ExternalCustomer_T")
                    End If

                ElseIf invoiceType = 0 Or invoiceType = 1 Then
                    'előleg számla
                    If invoiceType = 0 Then
                        ' Advance invoices take both ledgers and the title from the bookkeeping
                        ' config rather than from the row.
                        Me.LedgerNumber1 = DirectCast(DS, BookkeepingDS).istBookKeepingConfig.Rows(0)("bookcfg_Advance_K")
                    ElseIf invoiceType = 1 Then
                        Me.LedgerNumber1 = DirectCast(DS, BookkeepingDS).istBookKeepingConfig.Rows(0)("bookcfg_ExternalAdvance_K")
                    End If
                    If Not IsDBNull(row("realserv_NonEU")) AndAlso row("realserv_NonEU") = False Then
                        Me.LedgerNumber2 = DirectCast(DS, BookkeepingDS).istBookKeepingConfig.Rows(0)("bookcfg_Advance_AFA")
                        Me.AfaFokonyviszam2 = DirectCast(DS, BookkeepingDS).istBookKeepingConfig.Rows(0)("bookcfg_Advance_AFA")
                    End If
                    Me.Jogcim = DirectCast(DS, BookkeepingDS).istBookKeepingConfig.Rows(0)("bookcfg_Advance_T")
                End If


                Dim netPrice As Decimal = 0
                Dim grossPrice As Decimal = 0
                If Not IsDBNull(row("invdet_GrossPrice")) Then grossPrice = row("invdet_GrossPrice")
                If Not IsDBNull(row("invdet_NetPrice")) Then netPrice = row("invdet_NetPrice")
                ' invdet_GrossPrice is a line total, while invdet_NetPrice is per unit. Gross 127,
                ' net 50 and amount 2 give 127 − 100 = 27 VAT, signed like the net amount.
                If Not IsDBNull(row("invdet_Amount")) Then afaosszeg = itemCorrectionSulyozo * (grossPrice - (netPrice * row("invdet_Amount")))
                ' Types 0 and 4 round VAT to whole units; types 1 and 5 keep two decimals.
                Select Case invoiceType
                    Case 0, 4
                        afaosszeg = Math.Round(afaosszeg)
                    Case 1, 5
                        afaosszeg = Math.Round(afaosszeg, 2)
                End Select

                ' The rate multiplier becomes a percentage (0.27 gives 27). The date-dependent
                ' lookup further down may overwrite it.
                If Not IsDBNull(row("vat_Multiply")) Then ATC = (row("vat_Multiply") * 100)
                If Not IsDBNull(row("inv_Price")) Then osszegvat = row("inv_Price")
                PenznemNeve = row("curr_Name")
                If Not IsDBNull(row("inv_CurrRateFulFill")) Then fizetett_arfolyam = row("inv_CurrRateFulFill")
                If Not IsDBNull(row("realserv_Name")) Then SzolgaltatasNev = CaltaVik.Globals.RemoveEnterAndTab(CStr(row("realserv_Name")))
                If Not IsDBNull(row("inv_CommentFooter")) Then Megjegyzes = CaltaVik.Globals.RemoveEnterAndTab(CStr(row("inv_CommentFooter")))
                If Not IsDBNull(row("inv_VATDate")) Then ADOVizsgalatElokeszitesehezAdatok = CStr(row("inv_VATDate"))
                If Not IsDBNull(row("vat_Name")) Then AFAKod = row("vat_Name").ToString.Replace("%", "")
                If Not IsDBNull(row("invdet_GrossPrice")) Then FizetendoOsszeg = (itemCorrectionSulyozo * row("invdet_GrossPrice"))
                If Not IsDBNull(row("paymode_NameHun")) Then FizetesiModNev = row("paymode_NameHun")
                If Not IsDBNull(row("inv_PriceHUF")) Then FizetendoOsszegEuroAtszamitva = row("inv_PriceHUF")

                If Not IsDBNull(row("inv_paymode_UniId")) Then inv_paymode_UniId = row("inv_paymode_UniId")
                If Not IsDBNull(row("inv_client_UniId")) Then
                    ' Client data is saved only when the payment mode is not 1.
                    If row("inv_paymode_UniId") <> 1 Then SaveClientData(row("inv_client_UniId"))
                End If


                ' The date part is appended in its default string form, so the result depends on
                ' the current culture's date format.
                XmlAdoEllenorzesNev = row("inv_Number") & "/" & CDate(row("inv_MakeOutDate")).Date
                If Not IsDBNull(row("invdet_Name")) Then Me.ItemDescription = CaltaVik.Globals.RemoveEnterAndTab(CStr(row("invdet_Name")))
                ' For the Likvid bookkeeper, a non-empty position number replaces the description
                ' set just above.
                If Me.bookkeep_UniId = BookkeeperType.Likvid AndAlso Not IsDBNull(row("inv_PositionNumber")) AndAlso row("inv_PositionNumber") <> "" Then
                    Me.ItemDescription = CStr(row("inv_PositionNumber"))
                End If
                If Not IsDBNull(row("invdet_Amount")) Then
                    Me.Mennyiseg = row("invdet_Amount")
                End If

                If Not IsDBNull(row("inv_DeadlineDate")) Then Me.Hataridm_dt = CDate(IIf(inv_DeadlineDate = Nothing, row("inv_DeadlineDate"), inv_DeadlineDate))
                If Not IsDBNull(row("vat_Name")) Then VAT = CStr(row("vat_Name"))

                ' The value is 1 only for types 4 and 5 with a deadline. With Integer And Boolean,
                ' 1 And True (-1) is 1, so the service date becomes deadline + 30 days only when
                ' the payment mode is 2.
                Dim bAddDay As Integer = IIf(IsDBNull(row("inv_DeadLineDate")) OrElse Not (invoiceType = 4 Or invoiceType = 5), 0, 1)
                If (bAddDay And (row("inv_paymode_UniId") = 2)) Then
                    Me.FelszolgaltatasiDatum = CDate(row("inv_DeadLineDate").AddDays(30))
                End If

                ' Same Integer/Boolean pattern: the special title applies only for the
                ' Likvid_Malev bookkeeper on types 4 and 5, and only for that one partner id.
                Dim bExceptionClient As Integer = IIf(Me.bookkeep_UniId <> BookkeeperType.Likvid_Malev OrElse Not (invoiceType = 4 Or invoiceType = 5), 0, 1)
                If (bExceptionClient And (Me.PartnerAzonosito = KeepBookkingClientCode_MALEV)) Then
                    Me.Jogcim = Me.LN_Malev_Zrt
                End If

                'ügyfélkód táblázatból: bookcfg_ClientMagicNumber helyett client_ClientbookingCodejaval
                If Me.client_ClientBookingCode <> Nothing AndAlso Me.client_ClientBookingCode <> "" Then
                    ' The partner code is taken from the first available source: the client's
                    ' booking code, then the plant code of the office, then the pretence plant
                    ' code, then the default.
                    Me.PartnerKod = Me.client_ClientBookingCode
                ElseIf Not IsDBNull(row("inv_office_UniId")) AndAlso Not IsDBNull(row("office_TechId")) AndAlso Me.GetPlantcodeByOffice_TechId(row("office_TechId")) <> "" Then
                    Me.PartnerKod = Me.GetPlantcodeByOffice_TechId(row("office_TechId"))
                ElseIf Not IsDBNull(row("pretence_PlantCode")) AndAlso row("pretence_PlantCode") <> "" Then
                    Me.PartnerKod = row("pretence_PlantCode")
                Else
                    Me.PartnerKod = Me.DEFAULT_PLANTCODE
                End If
                ' These run before the original-number lines below, which read bd
                ' and szamlaHelyesbito.
                Me.SetStorno(row, invoiceType)
                Me.SetCorrection(row, invoiceType)
                If Not IsDBNull(row("invdet_UniId")) Then Me.invdet_UniId = row("invdet_UniId")

                ' The VAT TechId query gets its placeholder replaced textually. A second query
                ' then fetches the rate valid on the make-out date, which overrides ATC when it
                ' returns a non-null multiplier.
                Dim sqlText As String = Me.SqlGetVatTechId

                If Not IsDBNull(row("vat_UniId")) Then
                    sqlText = sqlText.Replace("@vat_UniId", row("vat_UniId"))

                    Dim vat_TechId As Integer = CaltaVik.Globals.ExecuteScalar(sqlText, Me.Connection, False)

                    sqlText = Me.SqlVatChange
                    sqlText = sqlText.Replace("@vat_TechId", CStr(vat_TechId))
                    sqlText = sqlText.Replace("@inv_MakeoutDate", CaltaVik.Globals.DateToSqlDateString(row("inv_MakeoutDate")))
                    Dim dtVAT As DataTable = CaltaVik.Globals.ExecuteReader(sqlText, Me.Connection, Nothing, False, Nothing, -1)
                    If dtVAT.Rows.Count > 0 AndAlso Not IsDBNull(dtVAT.Rows(0)("vat_Multiply")) Then ATC = (dtVAT.Rows(0)("vat_Multiply") * 100)
                End If

                ' Lines not linked to a ticket look the ticket up by invoice id instead.
                If IsDBNull(row("invdet_ft_UniId")) OrElse row("invdet_ft_UniId") = 0 Then
                    Me.GetFlightTicketByInv_UniId(row("inv_UniId"))
                End If

                If Not IsDBNull(row("realserv_Tax")) Then Me.IsRealservTax = row("realserv_Tax")

                ' The year suffix is the original invoice's make-out year.
                If bd Then Me.EredetiSorszam = Me.FindInv_Number(row("inv_inv_UniId_Storno")) & "/" & Me.FindInv_MakeoutDate(row("inv_inv_UniId_Storno")).Year.ToString.Substring(2, 2)
                ' When both flags are set, this assignment runs last, so the correction's original
                ' number wins over the storno's.
                If szamlaHelyesbito Then Me.EredetiSorszam = Me.FindInv_Number(row("inv_inv_UniId_Correction")) & "/" & Me.FindInv_MakeoutDate(row("inv_inv_UniId_Correction")).Year.ToString.Substring(2, 2)

                HandleTaxAndRegFee(row)

                If Not IsDBNull(row("client_KeepBookingClientCode")) Then
                    Me.client_KeepBookingClientCode = CStr(row("client_KeepBookingClientCode"))
                End If


                ' Because Or binds the whole left side, every type 5 row gets this comment and
                ' price ledger; type 4 rows get it only for the ticket-price service.
                If ((Not IsDBNull(row("realserv_TechId"))) AndAlso (row("realserv_TechId") = Center_ftpricerealserv_TechId) AndAlso (invoiceType = 4)) Or (invoiceType = 5) Then
                    Megjegyzes = "Repülőjegy"
                    LedgerNumber1 = GetLedgerNum(client_KeepBookingClientCode, BookkeepingSending.RealizeServiceType.Price)
                End If

                ' Tax and registration-fee ledgers are chosen only on rows that are neither storno
                ' nor correction. The > 0 checks stop an unset service id from matching, and
                ' ticket-price rows keep the ledger from the block above.
                If (Not IsDBNull(row("realserv_TechId"))) AndAlso (row("inv_inv_UniId_Storno") = 0) AndAlso (IsDBNull(row("inv_inv_UniId_Correction")) OrElse row("inv_inv_UniId_Correction") = 0) Then
                    If (row("realserv_TechId") = Center_ftregfeerealserv_TechId) OrElse (row("realserv_TechId") = Center_fttaxrealserv_TechId) OrElse (row("realserv_TechId") = Center_ftpricerealserv_TechId) Then
                        If (Center_fttaxrealserv_TechId > 0) AndAlso (row("realserv_TechId") = Center_fttaxrealserv_TechId) Then
                            LedgerNumber1 = GetLedgerNum(client_KeepBookingClientCode, BookkeepingSending.RealizeServiceType.Tax)
                        ElseIf (Center_ftregfeerealserv_TechId > 0) AndAlso (row("realserv_TechId") = Center_ftregfeerealserv_TechId) Then
                            LedgerNumber1 = GetLedgerNum(client_KeepBookingClientCode, BookkeepingSending.RealizeServiceType.RegFee)
                        End If
                    End If
                End If

                ' The ticket description gets "M" or "E" plus the airline code inserted after any
                ' marker.
                If Me.AirlineCode <> "" AndAlso Me.inv_res_UniId <> Nothing AndAlso ItemDescription <> Nothing Then
                    Dim repTorles As String

                    If Me.AirlineCode = AirlineCode_MALEV Then
                        repTorles = "M"
                    Else
                        repTorles = "E"
                    End If

                    If ItemDescription.IndexOf("Eredeti tételek:") > -1 Then
                        ' The slicing assumes the marker starts the text. For "Eredeti tételek:
                        ' 123" (20 chars) with code XY it keeps the first 16 chars, adds "EXY",
                        ' then appends the 3 chars after the marker and its space, giving "Eredeti
                        ' tételek:EXY123".
                        ItemDescription = ItemDescription.Substring(0, "Eredeti tételek: ".Length - 1) & repTorles & AirlineCode & ItemDescription.Substring("Eredeti tételek: ".Length, ItemDescription.Length - "Eredeti tételek:".Length - 1)
                    ElseIf ItemDescription.IndexOf("Helyes tételek:") > -1 Then
                        ' Same slicing as the line above, using the shorter "Helyes tételek:"
                        ' marker.
                        ItemDescription = ItemDescription.Substring(0, "Helyes tételek: ".Length - 1) & repTorles & AirlineCode & ItemDescription.Substring("Helyes tételek: ".Length, ItemDescription.Length - "Helyes tételek:".Length - 1)
                    Else
                        ItemDescription = repTorles & AirlineCode & ItemDescription
                    End If
                End If

                If Not IsDBNull(row("invdet_ft_UniId")) AndAlso Not row("invdet_ft_UniId") = 0 AndAlso ItemDescription <> Nothing Then
                    If ItemDescription.IndexOf("Eredeti tételek:") > -1 Then
                        ' The first word after the marker is kept, or the whole remainder when no
                        ' space follows. Without a marker, "ABC123
                        ' Budapest" becomes "ABC123".
                        ItemDescription = FirstWordAfter(ItemDescription, "Eredeti tételek:")
                    ElseIf ItemDescription.IndexOf("Helyes tételek:") > -1 Then
                        ItemDescription = FirstWordAfter(ItemDescription, "Helyes tételek:")
                    Else
                        ' An empty marker makes FirstWordAfter cut from the start of the
                        ' description.
                        ItemDescription = FirstWordAfter(ItemDescription, "")
                    End If
                End If

                ' A DBNull client code is passed as an empty string.
                IktatOKonyv = GetRegisterBook(IIf(IsDBNull(row("client_KeepBookingClientCode")), "", row("client_KeepBookingClientCode")))
                Me.SaveClient(row)


                ' For card payment (mode 5) with registration fee only on QUALARA, the amounts become
                ' the line's net total or only the service fee.
                If Me.OnlyRegFeeOnQUALARA AndAlso row("inv_paymode_UniId") = 5 Then     'számla elemeinek módosítása ha Hitelkártya a fizetési mód
                    If Me.IsInvoiceFromFlightTicket(CInt(row("inv_UniId"))) OrElse row("invdet_ft_UniId") <> 0 Then
                        If Me.RegFeeHandling = RegFeeHandlingType.FTRegFeeToPrice Then
                            ' With FTRegFeeToPrice, all three amounts become the line net total
                            ' (unit net × quantity); otherwise they become the service fee alone.
                            Me.osszegvat = row("invdet_NetPrice") * row("invdet_Amount")
                            Me.osszeg = Me.osszegvat
                            Me.FizetendoOsszegEuroAtszamitva = Me.osszegvat
                        Else    'csak a fejléc oldalán, a többletdíj összegének lekönyvelése
                            Me.osszegvat = Me.Szerviz
                            Me.osszeg = Me.Szerviz
                            Me.FizetendoOsszegEuroAtszamitva = Me.Szerviz
                        End If
                    End If
                End If

                ' Reaching this point for any row makes the whole call succeed.
                ret = True


                ' Package invoices made out on or after VatHandlingDateFrom also get their VAT
                ' breakdown saved.
                If Not IsDBNull(row("inv_Package")) AndAlso Not IsDBNull(row("inv_MakeoutDate")) AndAlso row("inv_Package") = True AndAlso row("inv_MakeoutDate") >= VatHandlingDateFrom Then
                    SaveInvoiceVat(invoiceType, row("inv_UniId"), row("inv_FulFilmentDate"))
                End If

                ' Zero-priced invoices are not saved. A card-paid ticket line with no service fee
                ' is also skipped when only the registration fee goes through QUALARA.
                If res_TechId = 0 Then
                    If Not IsDBNull(row("inv_Price")) AndAlso row("inv_Price") <> 0 Then
                        If Me.OnlyRegFeeOnQUALARA AndAlso row("inv_paymode_UniId") = 5 AndAlso Not row("invdet_ft_UniId") = 0 Then
                            ' A card-paid ticket line with a zero service fee emits nothing here.
                            If Me.Szerviz <> 0 Then
                                Me.AfterSaving(invoiceType)
                            Else
                                'itt átugorjuk az AfterSaving-ot!!!
                            End If
                        ElseIf Not OnlyRegFeeOnQUALARA OrElse row("inv_paymode_UniId") <> 5 OrElse row("invdet_ft_UniId") = 0 Then
                            Me.AfterSaving(invoiceType)
                        End If

                    End If
                Else
                    ' A credit run negates every amount, stamps the given fulfilment date,
                    ' prefixes the comment and restores the previous partner id. It then emits the
                    ' item and delivers the invoice with code 15 instead of its invoice type.
                    osszeg *= -1
                    FizetendoOsszegEuroAtszamitva *= -1
                    netaosszeg *= -1
                    FizetendoOsszeg *= -1
                    osszegvat *= -1
                    afaosszeg *= -1
                    TeljesitesiIdoszakTol = inv_FulFilmentDate
                    Megjegyzes = "Előlegszámla visszavétel " & Megjegyzes
                    PartnerAzonosito = oldPartnerAzonosito
                    CheckErrors()
                    Me.AfterSaving(invoiceType)
                    DeliverElement(row("inv_UniId"), 15)

                End If


                ' Advance crediting runs once per invoice, on the last of its consecutive rows:
                ' ids 7, 7, 8 trigger it after the second and third rows. Rows of one invoice must
                ' therefore be adjacent, and the config flag must be on.
                If Not IsDBNull(row("inv_res_TechId")) AndAlso row("inv_res_TechId") <> 0 _
                    AndAlso (invoiceType = 4 OrElse invoiceType = 5) AndAlso (i = rows.Length - 1 OrElse Not rows(i + 1)("inv_UniId") = row("inv_UniId")) _
                    AndAlso (CBool(DirectCast(DS, BookkeepingDS).istBookKeepingConfig.Rows(0)("bookcfg_AdvanceCredit")) = True) Then
                    ' These fields are snapshotted so that whatever CreditAdvanceInvoice changes
                    ' in them does not carry into the rest of this loop or into OnEndSaving.
                    Dim savedOld_Id As Integer = old_Id
                    Dim savedInv_UniId As Integer = Me.inv_UniId
                    Dim savedForrasazonosito As String = Me.forrasazonosito
                    Dim savedPartnerAzonosito As String = Me.PartnerAzonosito
                    Dim savedType As Integer = Me.type
                    Dim savedOsszegHUFSum As Decimal = OsszegHUFSum
                    Dim savedCheckSum As Decimal = checkSum
                    Dim savedActualId As Integer = actualId
                    Dim savedActualRow As DataRow = actualRow
                    Dim savedKedvezmeny As Decimal = Me.Kedvezmeny
                    Dim savedIsFirstItem As Boolean = isFirstItem
                    Dim savedOsszeg As Decimal = Me.osszeg
                    Dim savedRowIndex As Integer = Me.rowIndex
                    Dim savedOsszeg2 As Decimal = Me.osszeg2
                    Dim savedPartnerKod As String = Me.PartnerKod

                    If Me.bookkeep_UniId = BookkeeperType.Likvid Then
                        ' The Likvid overload also passes this item's dates and source id.
                        ' partnerAzonosito and forrasazonosito here are the current field values,
                        ' before the restore below.
                        Me.CreditAdvanceInvoice(row("inv_res_TechId"), CDate(row("inv_FulFilmentDate")), CDate(row("inv_MakeoutDate")), CDate(row("inv_DeadlineDate")), partnerAzonosito, forrasazonosito)
                    Else
                        Me.CreditAdvanceInvoice(row("inv_res_TechId"), CDate(row("inv_FulFilmentDate")), partnerAzonosito)
                    End If

                    OsszegHUFSum = savedOsszegHUFSum
                    checkSum = savedCheckSum
                    actualId = savedActualId
                    actualRow = savedActualRow
                    Me.Kedvezmeny = savedKedvezmeny
                    isFirstItem = savedIsFirstItem
                    Me.osszeg = savedOsszeg
                    Me.rowIndex = savedRowIndex
                    Me.osszeg2 = savedOsszeg2
                    Me.PartnerKod = savedPartnerKod
                    old_Id = savedOld_Id
                    Me.inv_UniId = savedInv_UniId
                    Me.forrasazonosito = savedForrasazonosito
                    Me.PartnerAzonosito = savedPartnerAzonosito
                    Me.type = savedType
                End If

                If (res_TechId = 0) Then
                    ' Only normal runs deliver with the invoice type; the credit branch has
                    ' already delivered with 15.
                    Me.DeliverElement(row("inv_UniId"), invoiceType)
                End If


                Dim bInsurance As Boolean = False
                ' Insurance uses the same last-row-of-invoice rule, for types 4 and 5 with a
                ' reservation. It restores a smaller set of fields than the advance credit does.
                bInsurance = CBool(DirectCast(DS, BookkeepingDS).istBookKeepingConfig.Rows(0)("bookcfg_InsuranceOnReservation"))
                If bInsurance AndAlso Not (IsDBNull(row("inv_res_TechId"))) AndAlso row("inv_res_TechId") <> 0 Then
                    If i = rows.Length - 1 OrElse Not rows(i + 1)("inv_UniId") = row("inv_UniId") Then
                        If (invoiceType = 4) OrElse (invoiceType = 5) Then
                            Dim savedKedvezmeny As Decimal = Me.Kedvezmeny
                            Dim savedIsFirstItem As Boolean = isFirstItem
                            Dim savedOsszeg As Decimal = Me.osszeg
                            Dim savedRowIndex As Integer = Me.rowIndex
                            Dim savedOsszeg2 As Decimal = Me.osszeg2
                            Dim savedPartnerKod As String = Me.PartnerKod

                            Me.SaveInsurance(row("inv_res_TechId"), row("inv_CurrRateFulFill"))

                            Me.Kedvezmeny = savedKedvezmeny
                            isFirstItem = savedIsFirstItem
                            Me.osszeg = savedOsszeg
                            Me.rowIndex = savedRowIndex
                            Me.osszeg2 = savedOsszeg2
                            Me.PartnerKod = savedPartnerKod
                        End If
                    End If
                End If

                ' When the next iteration's CheckErrors and BeforeSaving run, old_Id holds the
                ' invoice id of the row just handled.
                old_Id = Me.inv_UniId
                i += 1
                Me.rowIndex += 1
                If res_TechId = 0 Then
                    Data.Clear()
                    Data.Add("Cmd", "PerformStep")
                    Me.NotifyAll(Data)
                End If
            Next
            If ret Then
                ' The last row's fields are still loaded, so this final check and OnEndSaving
                ' close the batch. They run only when at least one row was processed.
                Me.CheckErrors(invoiceType, False)
                Me.OnEndSaving(invoiceType)
            End If
        End If
        ' LogSending is written only when at least one row was processed.
        If ret Then Me.LogSending(invoiceType)

        Return ret
    End Function

    ''' <summary>
    ''' Returns the first space-delimited word after marker, with leading whitespace trimmed, or the
    ''' whole remainder when no space follows. "Helyes tételek:  AB12 x" gives "AB12". An empty or
    ''' missing marker cuts from the start of text without trimming, so text beginning with a space
    ''' yields "".
    ''' </summary>
    Private Function FirstWordAfter(ByVal text As String, ByVal marker As String) As String
        Dim rest As String = text
        If marker <> "" Then
            Dim pos As Integer = text.IndexOf(marker)
            If pos > -1 Then rest = text.Substring(pos + marker.Length).TrimStart()
        End If
        ' Only the space character ends the word; tabs and line breaks do not.
        Dim spaceIdx As Integer = rest.IndexOf(" ")
        If spaceIdx < 0 Then Return rest
        Return rest.Substring(0, spaceIdx)
    End Function


End Class
