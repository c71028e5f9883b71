Partial Public MustInherit Class BookkeepingSending
    Inherits CaltaVik.AbstractModel

    ''' <summary>
    ''' Acts only on rows with a flight ticket (invdet_ft_UniId not null). RegFeeHandling picks the
    ''' mode, and any value other than 0, 1 or 2 changes nothing except the sign step at the end.
    ''' </summary>
    Private Sub HandleTaxAndRegFee(ByVal dr As DataRow)
        If Not IsDBNull(dr("invdet_ft_UniId")) Then
            Dim drFt As DataRow = GetFlightTicket(dr("invdet_ft_UniId"))
            Select Case RegFeeHandling
                Case 2
                    ' Mode 2 only sets the two flags from realserv_TechId. No amount or ledger
                    ' number changes here.
                    RealizeServiceIsTax = IsRealizeServiceTax(dr("realserv_TechId"))
                    RealizeServiceIsRegFee = IsRealizeServiceRegFee(dr("realserv_TechId"))
                ' Mode 1 runs only when the flight ticket row was found and realserv_TechId equals
                ' Center_fttaxrealserv_TechId. Example: RegistrationFee 2000 plus HandlingFee 1000
                ' at rate 300 gives Szerviz 10, and a netto karton of 110 becomes 100.
                Case 1
                    'REG-KARTON SZOLG-J: Ha FT és a SzolgTech FT-re UTAL-e?
                    If Not (drFt Is Nothing) AndAlso _
                       Not IsDBNull(dr("realserv_TechId")) AndAlso _
                       dr("realserv_TechId") = Center_fttaxrealserv_TechId Then
                        'Ha FT és a SzolgTech FT-re UTAL, akkor Az %FÁJl-ban a KARTON mező /devizamérték/-on kivonjuk a SzolgTech FT-ből a REG-KÁRTON-t ill. SZERVIZ DIJ-at.

                        'A SZERVIZ DÍJ UTAL-a FT-TAX.
                        'SZERVIZDIJ = (REG_KÁRTON + KEZELÉSI_KÖLTSÉG)/Devizamérték.
                        Szerviz = (drFt("ft_RegistrationFee") + drFt("ft_HandlingFee")) / dr("inv_CurrRateFulFill")
                        'Ki kell vonni a NETTÓ és BRUTTÓ KARTON-bol a REGKARTON/DEV.MÉRTÉK-et.
                        nettoKarton = nettoKarton - Szerviz
                        ' Net and gross are reduced by the same Szerviz, so the gap between them
                        ' stays as it was.
                        bruttoKarton = bruttoKarton - Szerviz
                        If Not IsDBNull(dr("client_KeepBookingClientCode")) Then
                            ' With no client code, Ledgernum_ServiceFee keeps whatever value it
                            ' held before.
                            Ledgernum_ServiceFee = GetLedgerNum(dr("client_KeepBookingClientCode"), RealizeServiceType.Tax)
                        End If
                    End If
                ' Mode 0 leaves the amounts alone and only picks the ledger number for the tax
                ' item.
                Case 0
                    'Ha FT LEKÖNYVELÉS, és a SzolgTech FT-re UTAL, akkor a TAX tétel a SzolgTech FT-re UTAL.
                    If Not IsDBNull(dr("realserv_TechId")) AndAlso _
                       dr("realserv_TechId") = Center_fttaxrealserv_TechId Then

                        'Mily szamlara utal?
                        If Not IsDBNull(dr("client_KeepBookingClientCode")) Then
                            Ledgernum_ServiceFee = GetLedgerNum(dr("client_KeepBookingClientCode"), RealizeServiceType.Tax)
                        End If
                    End If
            End Select

            'A beállítás szerint meghatározott nettó RegFee és TAX előjelét a Kredit-, ill. Debit-es rekordnak megfelelően beállítjuk.
            Szerviz = Szerviz * Math.Sign(DebitCreditSign)
            ' Together with the line above, Math.Sign keeps only the direction of DebitCreditSign
            ' (-1, 0 or 1). Its size is ignored, and a zero sign zeroes both Szerviz and Tax.
            Tax = Tax * Math.Sign(DebitCreditSign)
        End If
    End Sub

    'A könyvelési szabály alapján meghatározza a felhasználandó Főkönyvi számlát.
    Protected Overloads Function GetLedgerNum( _
                                              ByVal client_KeepBookingClientCode As String, _
                                              ByVal realservType As RealizeServiceType) As String

        ' The config table must hold at least one row. It is read on every call, even when the
        ' branch taken never uses it.
        Dim foko As DataRow = CType(DS, BookkeepingDS).istBookKeepingConfig.Rows(0) 'Főkönyvi beállítások
        ' Types that are not handled, and branches with no match, return the empty string.
        GetLedgerNum = ""
        ' For types 4 and 5 the result depends on the client code and AirlineCode. Each service
        ' type has its own 2x2 set of constants.
        If type = 4 OrElse type = 5 Then
            If bookkeep_UniId = BookkeeperType.Likvid_Malev Then 'MALEV
                'MALEV Főkönyvi Konta meghatározása
                Select Case realservType
                    Case RealizeServiceType.Price
                        ' VB string comparison treats Nothing as "", so a null and an empty client
                        ' code both take the Else branch.
                        If client_KeepBookingClientCode <> Nothing AndAlso client_KeepBookingClientCode = KeepBookkingClientCode_MALEV Then
                            If AirlineCode = AirlineCode_MALEV Then
                                GetLedgerNum = LN_Malev_Malev_Repjegy
                            Else
                                GetLedgerNum = LN_Malev_Egyeb_Repjegy
                            End If
                        Else
                            If AirlineCode = AirlineCode_MALEV Then
                                GetLedgerNum = LN_Egyeb_Malev_Repjegy
                            Else
                                GetLedgerNum = LN_Egyeb_Egyeb_Repjegy
                            End If
                        End If
                    Case RealizeServiceType.Tax
                        If client_KeepBookingClientCode <> Nothing AndAlso client_KeepBookingClientCode = KeepBookkingClientCode_MALEV Then
                            If AirlineCode = AirlineCode_MALEV Then
                                GetLedgerNum = LN_Malev_Malev_Tax
                            Else
                                GetLedgerNum = LN_Malev_Egyeb_Tax
                            End If
                        Else
                            If AirlineCode = AirlineCode_MALEV Then
                                GetLedgerNum = LN_Egyeb_Malev_Tax
                            Else
                                GetLedgerNum = LN_Egyeb_Egyeb_Tax
                            End If
                        End If
                    Case RealizeServiceType.RegFee
                        If client_KeepBookingClientCode <> Nothing AndAlso client_KeepBookingClientCode = KeepBookkingClientCode_MALEV Then
                            If AirlineCode = AirlineCode_MALEV Then
                                GetLedgerNum = LN_Malev_Malev_Szerviz
                            Else
                                GetLedgerNum = LN_Malev_Egyeb_Szerviz
                            End If
                        Else
                            If AirlineCode = AirlineCode_MALEV Then
                                GetLedgerNum = LN_Egyeb_Malev_Szerviz
                            Else
                                GetLedgerNum = LN_Egyeb_Egyeb_Szerviz
                            End If
                        End If
                End Select
            Else 'NEM MALEV
                Select Case realservType
                    Case RealizeServiceType.Price
                        GetLedgerNum = foko("bookcfg_CustomerFlightTicketNumber")
                    Case RealizeServiceType.Tax
                        GetLedgerNum = foko("bookcfg_CustomerTaxNumber")
                    Case RealizeServiceType.RegFee
                        GetLedgerNum = foko("bookcfg_CustomerRegFeeNumber")
                    ' Other service types read actualRow, not the parameters. Interior is checked
                    ' first, then EU, then NonEU, and the first true flag wins. If none is true
                    ' the result stays "".
                    Case Else
                        'Mivel mindegyik tételtípus más Főkönyvi számlára kerül utalásra, ezért ezzel könnyen  meg lehet oldani a dolgot: 
                        'Ha az ügylet Belföld, akkor az %FÁJl-ban a BELFÖLDI FŐK.mezőben levő Főkönyvi számla-kód kell begyűjteni.
                        If (Not IsDBNull(actualRow("realserv_Interior"))) AndAlso actualRow("realserv_Interior") = True Then
                            GetLedgerNum = actualRow("pretence_LedgerNumInterior")
                            'Ha az ügylet Külföld EU, akkor az %FÁJl-ban a EUFŐK.mezőben levő Főkönyvi számla-kód
                        ElseIf (Not IsDBNull(actualRow("realserv_EU"))) AndAlso actualRow("realserv_EU") = True Then
                            GetLedgerNum = actualRow("pretence_LedgerNumEU")
                            'Ha az ügylet Külföld NEM EU, akkor az %FÁJl-ban a NEM EU FŐK. mezőben levő Főkönyvi számla-kód kell begyűjteni.
                        ElseIf (Not IsDBNull(actualRow("realserv_NonEU"))) AndAlso actualRow("realserv_NonEU") = True Then
                            GetLedgerNum = actualRow("pretence_LedgerNumNonEU")
                        End If
                End Select
            End If
        ElseIf type = 0 Or type = 1 Then
            'Kódbeállítés, BK Főkönyvszámla
            If type = 0 Then
                ' Types 0 and 1 ignore both the client code and the service type.
                GetLedgerNum = CType(DS, BookkeepingDS).istBookKeepingConfig.Rows(0)("bookcfg_Advance_K")
            ElseIf type = 1 Then
                GetLedgerNum = CType(DS, BookkeepingDS).istBookKeepingConfig.Rows(0)("bookcfg_ExternalAdvance_K")
            End If
        ElseIf type = 2 Or type = 3 Then
            ' For types 2 and 3, supp_OriginalNumber must not be DBNull, because CStr would throw.
            ' The "REP" test is a case-sensitive substring match.
            If bookkeep_UniId = BookkeeperType.Likvid_Malev AndAlso CStr(actualRow("supp_OriginalNumber")).IndexOf("REP") >= 0 Then
                Select Case realservType
                    Case RealizeServiceType.Price
                        If client_KeepBookingClientCode <> Nothing AndAlso client_KeepBookingClientCode = KeepBookkingClientCode_MALEV Then
                            ' A null or empty position number selects the account without Kiut,
                            ' and a filled one selects the Kiut account.
                            If IsDBNull(actualRow("supp_PositionNumber")) OrElse actualRow("supp_PositionNumber") = "" Then
                                GetLedgerNum = LN_Supp_Malev_Repjegy
                            Else
                                GetLedgerNum = LN_Supp_Kiut_Malev_Repjegy
                            End If
                        Else
                            If IsDBNull(actualRow("supp_PositionNumber")) OrElse actualRow("supp_PositionNumber") = "" Then
                                GetLedgerNum = LN_Supp_Egyeb_Repjegy
                            Else
                                GetLedgerNum = LN_Supp_Kiut_Egyeb_Repjegy
                            End If
                        End If
                    Case RealizeServiceType.Tax
                        If client_KeepBookingClientCode <> Nothing AndAlso client_KeepBookingClientCode = KeepBookkingClientCode_MALEV Then
                            If IsDBNull(actualRow("supp_PositionNumber")) OrElse actualRow("supp_PositionNumber") = "" Then
                                GetLedgerNum = LN_Supp_Malev_Tax
                            Else
                                GetLedgerNum = LN_Supp_Kiut_Malev_Tax
                            End If
                        Else
                            If IsDBNull(actualRow("supp_PositionNumber")) OrElse actualRow("supp_PositionNumber") = "" Then
                                GetLedgerNum = LN_Supp_Egyeb_Tax
                            Else
                                GetLedgerNum = LN_Supp_Kiut_Egyeb_Tax
                            End If
                        End If
                    ' RegFee has no account here, so "" is returned.
                    Case RealizeServiceType.RegFee
                        'nincs konta
                End Select
            ElseIf bookkeep_UniId <> BookkeeperType.Likvid_Malev AndAlso CStr(actualRow("supp_OriginalNumber")).IndexOf("REP") >= 0 Then
                Select Case realservType
                    Case RealizeServiceType.Price
                        'Ha a a KIÚT SZÁMLA POZÍCIÓJA KITÖLTÖTT, akkor a nem malev legyen..,vagy a kitalalt számlaszám
                        If IsDBNull(actualRow("supp_PositionNumber")) OrElse actualRow("supp_PositionNumber") = "" Then
                            ' Same position-number rule as above, with the accounts taken from the
                            ' config row.
                            GetLedgerNum = foko("bookcfg_SupplierFlightTicketNumber")
                        Else
                            GetLedgerNum = foko("bookcfg_SupplierOutFlightTicketNumber")
                        End If
                    Case RealizeServiceType.Tax
                        If IsDBNull(actualRow("supp_PositionNumber")) OrElse actualRow("supp_PositionNumber") = "" Then
                            GetLedgerNum = foko("bookcfg_SupplierTaxNumber")
                        Else
                            GetLedgerNum = foko("bookcfg_SupplierOutTaxNumber")
                        End If
                    Case RealizeServiceType.RegFee
                        'nincs konta
                End Select
            Else
                'Ha a '%FÁJl-ban az Ország mezőben a COUNTRY_ISHUNGARY jelölőnégyzet be van pipálva
                If (Not IsDBNull(actualRow("country_IsHungary")) AndAlso actualRow("country_IsHungary")) Then
                    'akkor a %FÁJl-ban a BELFÖLDI FŐK.mezőben levő Főkönyvi számla-kód kell begyűjteni.
                    If Not IsDBNull(actualRow("pretence_LedgerNumInterior")) Then
                        ' Other suppliers fall back to the country flags. A null
                        ' country_IsHungary, or a null country_EU on a foreign row, leaves the
                        ' result "".
                        GetLedgerNum = actualRow("pretence_LedgerNumInterior")
                    End If
                ElseIf (Not IsDBNull(actualRow("country_IsHungary"))) Then ' külföld ha a '%FÁJl-ban a Ország mezőben  /country-tábla/ a  COUNTRY_ISHUNGARY jelölőnégyzet ki van pipálva,
                    ' akkor  ...
                    'Ha a '%FÁJl-ban az Ország mezőben  /country-tábla/ a  COUNTRY_EU jelölőnégyzet be van pipálva
                    If (Not IsDBNull(actualRow("country_EU")) AndAlso actualRow("country_EU")) Then
                        'akkor az %FÁJl-ban az EUFŐK mezőben levő Főkönyvi számla-kód kell begyűjteni.
                        If Not IsDBNull(actualRow("pretence_LedgerNumEU")) Then
                            GetLedgerNum = actualRow("pretence_LedgerNumEU")
                        End If
                    ElseIf (Not IsDBNull(actualRow("country_EU")) AndAlso Not IsDBNull(actualRow("pretence_LedgerNumNonEU"))) Then
                        'Ha a '%FÁJl-ban az Ország mezőben /country-tábla/  a  COUNTRY_EU jelölőnégyzet ki van pipálva,
                        ' akkor az  %FÁJl-ban a NEM EU FŐK. mezőben levő Főkönyvi számla-kód kell begyűjteni.
                        GetLedgerNum = actualRow("pretence_LedgerNumNonEU")
                    End If
                End If
            End If

        ElseIf type = 13 Or type = 14 Then
            'Ha a '%FÁJl-ban az Ország mezőben a COUNTRY_ISHUNGARY jelölőnégyzet be van pipálva
            If (Not IsDBNull(actualRow("country_IsHungary")) AndAlso actualRow("country_IsHungary")) Then
                'akkor a %FÁJl-ban a BELFÖLDI FŐK.mezőben levő Főkönyvi számla-kód kell begyűjteni.
                If Not IsDBNull(actualRow("pretence_LedgerNumInterior")) Then
                    ' Same country logic as the supplier fallback above, without the REP test. The
                    ' two blocks must be kept in step.
                    GetLedgerNum = actualRow("pretence_LedgerNumInterior")
                End If
            ElseIf (Not IsDBNull(actualRow("country_IsHungary"))) Then ' külföld ha a '%FÁJl-ban a Ország mezőben  /country-tábla/ a  COUNTRY_ISHUNGARY jelölőnégyzet ki van pipálva,
                ' akkor  ...
                'Ha a '%FÁJl-ban az Ország mezőben  /country-tábla/ a  COUNTRY_EU jelölőnégyzet be van pipálva
                If (Not IsDBNull(actualRow("country_EU")) AndAlso actualRow("country_EU")) Then
                    'akkor az %FÁJl-ban az EUFŐK mezőben levő Főkönyvi számla-kód kell begyűjteni.
                    If Not IsDBNull(actualRow("pretence_LedgerNumEU")) Then
                        GetLedgerNum = actualRow("pretence_LedgerNumEU")
                    End If
                ElseIf (Not IsDBNull(actualRow("country_EU")) AndAlso Not IsDBNull(actualRow("pretence_LedgerNumNonEU"))) Then
                    'Ha a '%FÁJl-ban az Ország mezőben /country-tábla/  a  COUNTRY_EU jelölőnégyzet ki van pipálva,
                    ' akkor az  %FÁJl-ban a NEM EU FŐK. mezőben levő Főkönyvi számla-kód kell begyűjteni.
                    GetLedgerNum = actualRow("pretence_LedgerNumNonEU")
                End If
            End If
        End If


    End Function


    'A könyvelési szabály alapján meghatározza a felhasználandó Főkönyvi számlát.
    Protected Overloads Function GetLedgerNum( _
                                              ByVal client_KeepBookingClientCode As String) As String
        ' Defaults the service type to Price.
        Return GetLedgerNum(client_KeepBookingClientCode, RealizeServiceType.Price)
    End Function


    'Keresi /ha van/ a megadott Inv_UniId-nak megfelelö Számlaszámot,és tisztítva visszaadja.
    Private Function FindInv_Number(ByVal inv_UniId As Integer) As String
        Dim cmdText As String
        cmdText = SqlGetInvoiceNumber
        ' Every occurrence of the placeholder in the SQL text is replaced with the number.
        cmdText = cmdText.Replace("@inv_UniId", inv_UniId)

        ' The scalar result is returned as String.
        Return CaltaVik.Globals.ExecuteScalar(cmdText, Me.Connection, False)
    End Function

    ' The make-out date of the given invoice, whose year its number carries.
    Private Function FindInv_MakeoutDate(ByVal inv_UniId As Integer) As Date
        Return CaltaVik.Globals.ExecuteReader(SqlGetInvoiceMakeOutDate, Me.Connection, Nothing, False, Nothing, -1, New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@inv_UniId", inv_UniId)}).Rows(0)("inv_MakeOutDate")
    End Function

    'Meghatározza,hogy egy meghatározott kliens egy iroda-e?
    Private Function IsClientIsMalevOffice(ByVal client_UniId As Integer) As Boolean
        Dim cmdText As String
        Dim clientCode As String
        cmdText = SqlGetAgentClientCode
        cmdText = cmdText.Replace("@client_UniId", client_UniId)

        clientCode = CaltaVik.Globals.ExecuteScalar(cmdText, Me.Connection, False)


        Dim str As String
        ' Exact, case-sensitive match. A code not found in MalevClientCodes, or no result, gives
        ' False.
        For Each str In MalevClientCodes
            If str = clientCode Then Return True
        Next

        Return False
    End Function

    'Bejegyzi a mező értékébe a vevö megnevezését
    Private Sub SaveClient(ByVal dr As DataRow)
        Dim dr2 As DataRow
        Select Case type
            Case 0, 1, 4, 5, 12
                'Nem törlésnél elöször az azonosíto megállapítása, majd egyezüség kerésese az Advance táblával(ha a KEEP BOOKING nél prev. üres),
                If Not IsDBNull(dr("inv_res_TechId")) AndAlso dr("inv_res_TechId") <> 0 Then
                    dr2 = GetInvoiceOnReservation(dr("inv_res_TechId"))
                    If Not (dr2 Is Nothing) Then
                        ' From here on every column is read from the reservation's invoice row, so
                        ' that query must return the same columns.
                        dr = dr2
                    End If
                End If
                'ELSÖ DR-BÖL VISZAOLVASHATÓ
                'Ha az ÜGYFELET NEM AZ INVOICE-BÓL ÁLLAPITJUK MEG,(pl.ügyfél-jóváírása esetén nem egyezik meg a keep booking-gal a cleint_f-k)

                If dr("inv_paymode_UniId") = 1 OrElse _
                    (Not IsDBNull(dr("cashreg_cashregtype_UniId")) AndAlso dr("cashreg_cashregtype_UniId") = 1) Then
                    ' Order matters: cash (paymode 1 or cash register type 1) comes first, then
                    ' card (paymode 4), then the agent, then the client.
                    ClientName = "KP"
                ElseIf (dr("inv_Paymode_UniId") = 4) Then
                    ClientName = "CC"
                ElseIf Not IsDBNull(dr("inv_client_UniId_Agent")) AndAlso _
                    dr("inv_client_UniId_Agent") <> 0 AndAlso _
                    Not IsClientIsMalevOffice(dr("inv_client_UniId_Agent")) Then
                    ' SaveClientData is expected to fill ClientName. Clearing it first shows
                    ' whether it did, and the previous value is restored if not.
                    Dim OldClientName As String = ClientName
                    ClientName = ""
                    Me.SaveClientData(dr("inv_client_UniId_Agent"))
                    If ClientName = "" Then
                        ClientName = OldClientName
                    End If
                Else
                    If Not IsDBNull(dr("client_KeepBookingClientCode")) Then
                        ' The client code is stored before SaveClientData runs, so a name set by
                        ' that call overrides it.
                        ClientName = dr("client_KeepBookingClientCode")
                        Me.SaveClientData(dr("inv_client_UniId"))
                    End If
                    If Not IsDBNull(dr("client_Name")) Then
                        ClientData = dr("client_Name")
                    End If
                End If
                If ClientName = "" Then
                    ' Guarantees a non-empty ClientName for these types.
                    ClientName = "EGYEB"
                End If

            Case 6, 7, 8, 9, 10, 11
                'Nem törlésnél elöször az azonosíto megállapítása, majd egyezüség kerésese az Advance táblával(ha a KEEP BOOKING nél prev. üres),
                If Not IsDBNull(dr("inv_res_TechId")) AndAlso dr("inv_res_TechId") <> 0 Then
                    dr2 = GetInvoiceOnReservation(dr("inv_res_TechId"))
                    If Not (dr2 Is Nothing) Then
                        dr = dr2
                    End If
                End If

                ' Here the earlier ClientName is the fallback instead of "EGYEB", and there is no
                ' card branch.
                Dim osszes As String = ClientName
                ClientName = ""
                'ELSÖ DR-BÖL VISZAOLVASHATÓ
                'Ha az ÜGYFELET NEM AZ INVOICE-BÓL ÁLLAPITJUK MEG,(pl.ügyfél-jóváírása esetén nem egyezik meg a keep booking-gal a cleint_f-k)
                If dr("inv_paymode_UniId") = 1 OrElse _
                    (Not IsDBNull(dr("cashreg_cashregtype_UniId")) AndAlso dr("cashreg_cashregtype_UniId") = 1) Then
                    ClientName = "KP"
                ElseIf Not IsDBNull(dr("inv_client_UniId_Agent")) AndAlso _
                    dr("inv_client_UniId_Agent") <> 0 AndAlso _
                    Not IsClientIsMalevOffice(dr("inv_client_UniId_Agent")) Then
                    Me.SaveClientData(dr("inv_client_UniId_Agent"))
                ElseIf Not IsDBNull(dr("inv_client_UniId")) Then
                    Me.SaveClientData(dr("inv_client_UniId"))
                End If
                If ClientName = "" Then
                    ClientName = osszes
                End If
        End Select
    End Sub

    'Válaszul kap egy Realzált szolgáltatás Tech. azonosítót és megvizsgálva, hogy tartalmazza-e Foglalás-törzsadatot,
    '/ha több van egy szolg-ból, akkor az elsöt hozza,melyik elsö kérdés, mivel a ledgernum-ot ugyis a dr(0)-ból hozzuk/
    'visszadob egy Datarow-t, melyből ha NOTHING-ot kap, akkor semmilyen foglalás-törzsadat nem asszociált a Realizált szolg-hoz, ha véletlen több ezért is vizsgáljuk
    'a sorok számát
    Private Function GetInvoiceOnReservation(ByVal res_TechId As Integer) As DataRow
        Dim str As String
        Dim dt As DataTable
        str = SqlGetInvoiceOnReservation
        str = str.Replace("@res_TechId", res_TechId)
        dt = CaltaVik.Globals.ExecuteReader(str, Me.Connection, Nothing, False, Nothing, -1)
        ' Only the first row is used, and its order is whatever the query returns. Nothing means
        ' no invoice is linked to the reservation.
        If dt.Rows.Count > 0 Then Return dt.Rows(0)
        Return Nothing
    End Function

    ''' <summary>
    ''' The parameter type hides the class member of the same name inside this method. With no VAT
    ''' row, the fields keep their values from the previous record. Example: vat_Multiply 0.27 gives
    ''' AfaKulcs2 27, and vat_Name "27%" gives AFAAzon2 "27".
    ''' </summary>
    Private Sub SaveInvoiceVat(ByVal type As Integer, ByVal inv_UniId As Integer, ByVal inv_FulFilmentDate As Date)

        Dim dt As DataTable
        Dim str As String
        str = SqlInvoiceVat
        str = str.Replace("@inv_UniId", inv_UniId)
        ' The date goes through Date2SqlStr before being placed in the SQL text.
        str = str.Replace("@inv_FulFilmentDate", CaltaVik.Globals.Date2SqlStr(inv_FulFilmentDate))
        dt = CaltaVik.Globals.ExecuteReader(str, Me.Connection, Nothing, False, Nothing, -1)
        If dt.Rows.Count > 0 Then
            With dt.Rows(0)
                'Beleírjuk a FÁJl-ba
                AfaKulcs2 = .Item("vat_Multiply") * 100
                AFAAzon2 = .Item("vat_Name").ToString.Replace("%", "")
                AfaKulcsNev2 = .Item("vat_Name")
                LastPriceVatvalue = .Item("invvat_VatPrice")
                LastPriceExVatvalue = .Item("invvat_NetPrice")
            End With
        End If

    End Sub
    '=====================================================================================================
    Protected Function SumOfVat(ByVal inv_UniId As Integer) As Integer
        Dim str As String
        str = SqlSumOfVat
        str = str.Replace("@inv_UniId", inv_UniId)
        ' The scalar is converted to Integer, so a fractional sum is rounded.
        Return CaltaVik.Globals.ExecuteScalar(str, Me.Connection, False)

    End Function

    Private Sub CreditAdvanceInvoice(ByVal res_TechId As Integer, ByVal inv_FulFilmentDate As Date, _
                                     ByVal inv_MakeoutDate As Date, ByVal inv_DeadlineDate As Date, _
                                     ByVal oldPartnerAzonosito As String, ByVal inv_Number As String)

        ' Runs only if bookkeeping type 0 or 1 is set, yet always saves as type 0.
        If IsBookkeeping(0) OrElse IsBookkeeping(1) Then 'Ha van előlégszámla
            SaveInvoiceDS(0, res_TechId, inv_FulFilmentDate, inv_MakeoutDate, inv_DeadlineDate, oldPartnerAzonosito, inv_Number)
        End If

    End Sub

    Private Sub CreditAdvanceInvoice(ByVal res_TechId As Integer, ByVal inv_FulFilmentDate As Date, _
                                    ByVal oldPartnerAzonosito As String)
        ' Nothing for a Date parameter is Date.MinValue, not a missing value.
        CreditAdvanceInvoice(res_TechId, inv_FulFilmentDate, Nothing, Nothing, oldPartnerAzonosito, Nothing)
    End Sub

    Private Function SaveInvoiceDS(ByVal Type As Integer) As Boolean
        ' Passes 0 as res_TechId and leaves the dates at Date.MinValue.
        Return SaveInvoiceDS(Type, 0, Nothing, Nothing, Nothing, Nothing, Nothing)
    End Function

End Class
