' Loads the supplier bookkeeping rows for one invoice type, copies each row's columns into fields
' shared across the class, and hands qualifying rows to DeliverElement. For each row it picks a
' ledger number, plant code, partner code and error-occurrence value. Progress reaches listeners
' through NotifyAll as Hashtable messages: one "InitSaving" carrying the row count, then one
' "PerformStep" per row. The order of calls matters: SetInvoiceType runs first, then the supplier
' table is refilled and CheckBeforeSending chooses the rows. Inside each row, CheckErrors and
' BeforeSaving run before InitFields resets the fields. The flight-ticket helpers substitute ids
' into SQL text and set AirlineCode or FtPositionNumber as side effects.
Imports System.Data.SqlClient

Imports Base.Kernel.Common
Imports CaltaVik
Imports CaltaVik.kGlobals

Partial Public MustInherit Class BookkeepingSending
    Inherits CaltaVik.AbstractModel

    ''' <summary>
    ''' Returns True exactly when CheckBeforeSending yields at least one row, because SaveOrIgnore
    ''' is set inside the loop for every row whether or not it is delivered. Only then do the
    ''' closing CheckErrors(invType, True) and LogSending run.
    ''' </summary>
    Private Function SaveSupplierDS(ByVal invType As Integer) As Boolean
        Dim invFts As DataRow
        Dim InvoicesFT As DataTable
        Dim ledgernumInterrior As Boolean
        Dim SaveOrIgnore As Boolean = False

        SetInvoiceType(invType)

        Dim dic As Hashtable
        Dim drs As DataRow()

        dic = New Hashtable()
        ' Clearing before Fill keeps the table to the freshly loaded supplier rows, so rows from
        ' an earlier call are not appended again.
        CType(DS, BookkeepingDS).isvBookkeeping_Supplier.Clear()
        SupplierDA.Fill(CType(DS, BookkeepingDS).isvBookkeeping_Supplier)
        drs = CheckBeforeSending(invType)
        ClosedElementsNumber(invType) = 0
        Me.type = invType
        ' When CheckBeforeSending returns Nothing, no notification is sent, SaveOrIgnore stays
        ' False and nothing is logged.
        If Not drs Is Nothing Then
            StatusText = StatusText + " kigyűjtése folyamatban..."
            dic.Add("Cmd", "InitSaving")
            dic.Add("StatusText", StatusText)
            dic.Add("Count", drs.Length)
            NotifyAll(dic)

            ' These tracking fields are reset so the first CheckErrors call of this run sees
            ' isFirstItem True and no previous id.
            actualId = 0
            checkSum = 0
            isFirstItem = True
            old_Id = 0
            For Each dr As DataRow In drs
                actualId = dr("supp_UniId")
                ' Runs with actualId already pointing at the current row but before InitFields, so
                ' it still sees the field values left by the previous row; isFirstItem is True
                ' only on the first pass.
                CheckErrors(invType, False)
                isFirstItem = False
                BeforeSaving(invType)
                actualRow = dr
                InitFields()
                nSupp_UniId = dr("supp_UniId")
                ledgernumInterrior = dr("pretence_LedgerNumInterior").ToString.Length > 0
                Detailed = dr("supp_Detailed")
                sPartnerName = Globals.RemoveEnterAndTab(dr("supp_Name"))
                lHID = dr("supp_Number")
                lNetto = dr("supp_Price")
                If Not IsDBNull(dr("res_Number")) Then
                    lBooking = dr("res_Number")
                End If
                lPosition = dr("supp_PositionNumber")
                d1 = dr("supp_FulFilmentDate")
                If Not IsDBNull(dr("supp_OriginalMakeOutDate")) Then d2 = dr("supp_OriginalMakeOutDate")
                kiEgysegAr = dr("supp_NetPrice")
                ' The ledger number follows the country flags: Hungary uses the interior number,
                ' non-Hungarian EU uses the EU number, and any other country uses the non-EU
                ' number. If country_IsHungary is null, none of these is read.
                If Not IsDBNull(dr("country_IsHungary")) AndAlso dr("country_IsHungary") Then
                    If Not IsDBNull(dr("pretence_LedgerNumInterior")) Then
                        lLedgerNum = dr("pretence_LedgerNumInterior")
                    End If
                ElseIf Not IsDBNull(dr("country_IsHungary")) Then

                    If Not IsDBNull(dr("country_EU")) AndAlso dr("country_EU") Then
                        If Not IsDBNull(dr("pretence_LedgerNumEU")) Then
                            lLedgerNum = dr("pretence_LedgerNumEU")
                        End If
                    ElseIf Not IsDBNull(dr("country_EU")) AndAlso Not IsDBNull(dr("pretence_LedgerNumNonEU")) Then
                        lLedgerNum = dr("pretence_LedgerNumNonEU")
                    End If
                End If
                ' GetLedgerNum receives the keep-booking client code, or an empty string when that
                ' code is null; its result is the lLedgerNum that the delivery check below
                ' requires to be non-empty.
                lLedgerNum = GetLedgerNum(IIf(IsDBNull(dr("client_KeepBookingClientCode")), "", dr("client_KeepBookingClientCode")))

                If Not IsDBNull(dr("pretence_LedgerNumVAT")) Then
                    lAfaKonto = dr("pretence_LedgerNumVAT")
                End If
                If Not IsDBNull(dr("supp_VATPrice")) Then
                    kiAfaAr = dr("supp_VATPrice")
                End If
                If Not IsDBNull(dr("vat_Multiply")) Then
                    ' The multiplier becomes a whole percentage, e.g. 0.27 gives 27.
                    AfaAzon = dr("vat_Multiply") * 100
                End If
                kiNetAr = dr("supp_Price")

                kiPenznem = dr("curr_Name")
                kiAFA = dr("supp_CurrRateFulFill")
                If Not IsDBNull(dr("realserv_Name")) Then
                    sMegjegyzes = Globals.RemoveEnterAndTab(dr("realserv_Name"))

                End If
                ' Payment mode 1 sets the partner code "KP", and that code then blocks the
                ' SaveClientData call below.
                If dr("paymode_UniId") = 1 Then

                    sPartnerKod = "KP"
                Else
                    If Not IsDBNull(dr("client_KeepBookingClientCode")) Then
                        sPartnerKod = dr("client_KeepBookingClientCode")
                    End If
                End If
                If Not IsDBNull(dr("supp_client_UniId")) Then
                    If sPartnerKod <> "KP" Then
                        SaveClientData(dr("supp_client_UniId"))
                    End If
                End If


                If Not IsDBNull(dr("supp_Name")) Then
                    nev = dr("supp_Name")
                End If

                ' IndexOf returns 0 only when the original number starts with "REP". For example,
                ' "REP-991" takes the flight-ticket branch, while "AB-REP" (index 3) takes this
                ' branch. The plant-code priority here is the client supplier booking code, then
                ' the pretence plant code, then the cost office, then DEFAULT_PLANTCODE.
                If Not IsDBNull(dr("supp_OriginalNumber")) AndAlso CStr(dr("supp_OriginalNumber")).IndexOf("REP") <> 0 Then
                    If Not IsDBNull(dr("client_SupplierBookingCode")) AndAlso dr("client_SupplierBookingCode") <> "" Then
                        sPlantCode = dr("client_SupplierBookingCode")
                    ElseIf Not IsDBNull(dr("pretence_PlantCode")) AndAlso dr("pretence_PlantCode") <> "" Then
                        sPlantCode = dr("pretence_PlantCode")
                    ElseIf Not IsDBNull(dr("supp_office_TechId_Cost")) AndAlso Not IsDBNull(dr("office_TechId")) Then
                        sPlantCode = GetPlantcodeByOffice_TechId(dr("office_TechId"))
                    Else
                        sPlantCode = DEFAULT_PLANTCODE
                    End If
                ElseIf Not IsDBNull(dr("suppdet_PositionNumber")) Then
                    Dim sql As String = SqlInvoiceByFlightTicketNumber
                    ' The ticket number is pasted into the SQL text with single quotes doubled, so
                    ' a quote inside the number cannot close the literal.
                    sql = sql.Replace("@ft_Number", CStr(dr("suppdet_PositionNumber")).Replace("'", "''"))

                    InvoicesFT = Globals.ExecuteReader(sql, Connection, Nothing, False, Nothing, -1)
                    If InvoicesFT.Rows.Count > 0 Then
                        invFts = InvoicesFT.Rows(0)
                        ' Loading the invoice client comes first so that client_ClientBookingCode
                        ' can be tested on the next line. If no invoice matches the ticket,
                        ' sPlantCode is left untouched.
                        SaveClientData(invFts("inv_client_UniId"))
                        If client_ClientBookingCode <> Nothing Then
                            sPlantCode = client_ClientBookingCode
                        ElseIf Not IsDBNull(invFts("pretence_PlantCode")) AndAlso invFts("pretence_PlantCode") <> "" Then
                            sPlantCode = invFts("pretence_PlantCode")
                        ElseIf Not IsDBNull(invFts("inv_office_UniId")) Then
                            If Not IsDBNull(invFts("office_TechId")) Then
                                sPlantCode = GetPlantcodeByOffice_TechId(invFts("office_TechId"))
                            End If
                        ElseIf Not IsDBNull(dr("client_SupplierBookingCode")) AndAlso dr("client_SupplierBookingCode") <> "" Then
                            sPlantCode = dr("client_SupplierBookingCode")
                        ElseIf Not IsDBNull(dr("pretence_PlantCode")) AndAlso dr("pretence_PlantCode") <> "" Then
                            sPlantCode = dr("pretence_PlantCode")
                        ElseIf Not IsDBNull(dr("supp_office_TechId_Cost")) AndAlso Not IsDBNull(dr("office_TechId")) Then
                            sPlantCode = GetPlantcodeByOffice_TechId(dr("office_TechId"))
                        Else
                            sPlantCode = DEFAULT_PLANTCODE
                        End If
                    End If

                End If

                If Not IsDBNull(dr("supp_OriginalNumber")) Then
                    lBizChage = dr("supp_OriginalNumber")
                End If
                If Not IsDBNull(dr("supp_CommentHeader")) Then
                    lire = Globals.RemoveEnterAndTab(dr("supp_CommentHeader"))
                End If


                ' The error-occurrence value comes from the first config row, in a column chosen
                ' by invoice type. Types other than 2, 3, 13 and 14 leave it unchanged.
                If invType = 2 Then
                    ErrorOccurance = CType(DS, BookkeepingDS).istBookKeepingConfig.Rows(0)("bookcfg_Supplier_T")
                ElseIf invType = 3 Then
                    ErrorOccurance = CType(DS, BookkeepingDS).istBookKeepingConfig.Rows(0)("bookcfg_ExternalSupplier_T")
                ElseIf invType = 13 Then
                    ErrorOccurance = CType(DS, BookkeepingDS).istBookKeepingConfig.Rows(0)("bookcfg_SettlementInterior_T")
                ElseIf invType = 14 Then
                    ErrorOccurance = CType(DS, BookkeepingDS).istBookKeepingConfig.Rows(0)("bookcfg_SettlementExterior_T")
                End If
                ' For type 2 only, a client whose keep-booking code matches the MALEV constant
                ' overrides the configured value.
                If Not IsDBNull(dr("client_KeepBookingClientCode")) AndAlso dr("client_KeepBookingClientCode") = KeepBookkingClientCode_MALEV AndAlso
                        invType = 2 Then
                    ErrorOccurance = LN_Malev_Szallitok
                End If
                If Not IsDBNull(dr("supp_VATDate")) Then
                    VegKiSzamlaAFA = dr("supp_VATDate")
                End If
                If Not IsDBNull(dr("vat_Name")) Then
                    ' Percent signs are stripped, e.g. "27%" becomes "27". When AfaAzon is
                    ' present, the value is overwritten again further down.
                    KiSzamlaAFA = dr("vat_Name").ToString.Replace("%", "")
                End If
                If Not IsDBNull(dr("suppdet_PositionNumber")) Then
                    sActualPosition = dr("suppdet_PositionNumber")
                End If
                If Not IsDBNull(dr("suppdet_NetPrice")) Then
                    NetPrice = dr("suppdet_NetPrice")
                End If
                If Not IsDBNull(dr("suppdet_VATPrice")) Then
                    VATPrice = (dr("suppdet_VATPrice"))
                End If
                If Not IsDBNull(dr("AFAKulcs")) Then
                    ' The rate is scaled to a percentage, e.g. 0.27 gives 27.
                    VATPriceField = (dr("AFAKulcs") * 100)
                End If
                If Not IsDBNull(dr("AfaAzon")) Then
                    EAFAAzon = dr("AfaAzon").ToString.Replace("%", "")
                End If


                If Not IsDBNull(dr("suppdet_ReservationNumber")) Then
                    sActualReservation = dr("suppdet_ReservationNumber")
                End If
                If Not IsDBNull(dr("suppdet_Comment")) Then


                    ' For BSP-generated suppliers the comment starts with "M" for the MALEV
                    ' airline code or "E" otherwise, followed by the position number. For example,
                    ' "E" & "12345" & "comment" gives "E12345comment". sActualPosition is then
                    ' cleared because the position is already embedded in the comment.
                    If IsSupplierGeneratedFromBSP(dr("supp_UniId")) AndAlso Not IsDBNull(dr("supp_PositionNumber")) Then
                        Dim airlineT As String
                        airlineT = "E"
                        If Not IsDBNull(dr("client_airline_BSPCode")) Then
                            AirlineCode = dr("client_airline_BSPCode")
                            If (AirlineCode = AirlineCode_MALEV) Then
                                airlineT = "M"
                            Else
                                airlineT = "E"
                            End If
                        End If
                        sComment = airlineT & dr("suppdet_PositionNumber") & Globals.RemoveEnterAndTab(dr("suppdet_Comment"))
                        sActualPosition = ""
                    Else
                        sComment = Globals.RemoveEnterAndTab(dr("suppdet_Comment"))
                    End If
                End If

                If Not IsDBNull(dr("supp_DeadlineDate")) Then
                    FizetesiHatarido = dr("supp_DeadlineDate")
                End If
                If Not IsDBNull(dr("AfaAzon")) Then
                    KiSzamlaAFA = dr("AfaAzon").ToString.Replace("%", "")
                End If


                If Not IsDBNull(dr("supp_PriceHUF")) Then
                    ' Rounds to two decimals using Math.Round's default to-even rule for
                    ' midpoints.
                    kiArHUF = Math.Round(dr("supp_PriceHUF"), 2)
                End If

                fizmod = dr("supp_paymode_UniId")
                If Not IsDBNull(dr("supp_OriginalNumber")) Then
                    Partnerszamla = dr("supp_OriginalNumber")
                End If
                If Not IsDBNull(dr("supp_CommentHeader")) Then
                    EMegjegyzes = Globals.RemoveEnterAndTab(dr("supp_CommentHeader"))
                End If
                If Not IsDBNull(dr("vat_Name")) Then
                    ceCalsaroAfaKod = dr("vat_Name")
                End If
                If Not IsDBNull(dr("supp_MakeOutDate")) Then
                    TeljesitesDatuma = dr("supp_MakeOutDate")
                End If

                ' For payment mode 2 the date recorded is the day after the deadline, e.g. a
                ' 10th-of-month deadline gives the 11th.
                If Not IsDBNull(dr("supp_DeadLineDate")) And dr("supp_paymode_UniId") = 2 Then
                    SzamlaSzamElmaradasaDatuma = dr("supp_DeadLineDate").AddDays(1)
                End If
                ' Cash register type 1 forces "KP" even when a client code was taken above. A
                ' partner code still empty afterwards falls back to "EGYEB".
                If Not IsDBNull(dr("cashreg_cashregtype_UniId")) Then
                    If dr("cashreg_cashregtype_UniId") = 1 Then
                        sPartnerKod = "KP"
                    End If
                End If
                If sPartnerKod = "" Then
                    sPartnerKod = "EGYEB"
                End If
                SetStorno(dr, invType)

                If Storno Then
                    ' A storno row records the number of the supplier entry it reverses.
                    EredetiSorszam = FindSupp_Number(dr("supp_supp_UniId_Storno"))
                End If

                If Not IsDBNull(dr("suppdet_UniId")) Then
                    StCell = dr("suppdet_UniId")
                End If

                iktatokonyv = GetRegisterBook(IIf(IsDBNull(dr("client_KeepBookingClientCode")), "", dr("client_KeepBookingClientCode")))

                SaveOrIgnore = True
                Dim pretence_uniid As Integer
                ' The flag only records whether the row has a non-zero pretence. It is used as a
                ' Boolean below, where any non-zero value counts as True.
                If IsDBNull(dr("pretence_UniId")) OrElse dr("pretence_UniId") = 0 Then
                    pretence_uniid = 0
                Else
                    pretence_uniid = 1
                End If

                ' Because And binds tighter than Or, a row is delivered when all of these hold: it
                ' has a pretence; either its payment mode is not 2, or it is mode 2 and confirmed
                ' (user id > 0) or of type 13 or 14; and both the ledger number and ErrorOccurance
                ' are non-empty. For example, an unconfirmed mode-2 row of type 2 is skipped,
                ' while the same row of type 13 is delivered.
                If pretence_uniid AndAlso (dr("supp_paymode_UniId") = 2 And
                    (dr("supp_Confirmed_User_TechId") > 0 Or
                    invType = 13 Or invType = 14) Or dr("supp_paymode_UniId") <> 2) AndAlso
                    lLedgerNum <> "" AndAlso
                    ErrorOccurance <> "" Then
                    CheckErrors()
                    AfterSaving(invType)
                    DeliverElement(dr("supp_UniId"), invType)

                End If

                ' Remembers this row's id for the CheckErrors call at the start of the next pass.
                old_Id = nSupp_UniId

                dic.Clear()
                dic.Add("Cmd", "PerformStep")
                NotifyAll(dic)
            Next
            If SaveOrIgnore Then
                ' The closing CheckErrors call with True runs once, after the last row.
                CheckErrors(invType, True)
            End If
        End If
        If SaveOrIgnore Then
            LogSending(CStr(invType))
        End If
        Return SaveOrIgnore
    End Function

    ''' <summary>
    ''' Substitutes the airline id into the SQL text and returns the scalar result as a String.
    ''' </summary>
    Private Function GetArlineCode(ByVal airline_UniId As Integer) As String
        Dim sql As String = SqlAirline
        sql = sql.Replace("@airline_UniId", CStr(airline_UniId))
        Return Globals.ExecuteScalar(sql, Connection, False)
    End Function

    ''' <summary>
    ''' Uses only the first row returned and returns Nothing when the invoice has no ticket. As a
    ''' side effect it sets AirlineCode when that row has an airline; otherwise AirlineCode keeps
    ''' its earlier value.
    ''' </summary>
    Private Function GetFlightTicketByInv_UniId(ByVal inv_UniId As Integer) As DataRow
        Dim sql As String = SqlFlightTicketByInv_UniId
        sql = sql.Replace("@inv_UniId", CStr(inv_UniId))
        Dim reaader As DataTable = Globals.ExecuteReader(sql, Connection, Nothing, False, Nothing, -1)

        If reaader.Rows.Count > 0 Then
            If Not IsDBNull(reaader.Rows(0)("ft_airlines_UniId")) Then
                AirlineCode = GetArlineCode(reaader.Rows(0)("ft_airlines_UniId"))
            End If
            Return reaader.Rows(0)
        End If
        Return Nothing
    End Function


    ''' <summary>
    ''' Uses the first row only, and also sets FtPositionNumber and, when the ticket has an airline,
    ''' AirlineCode. Returns Nothing when the ticket is not found.
    ''' </summary>
    Private Function GetFlightTicket(ByVal ft_UniId As Integer) As DataRow
        Dim sql As String = SqlFlightTicket
        sql = sql.Replace("@ft_UniId", CStr(ft_UniId))
        Dim reaader As DataTable = Globals.ExecuteReader(sql, Connection, Nothing, False, Nothing, -1)
        If (reaader.Rows.Count > 0) Then
            ' When the ticket has no airline, AirlineCode is not cleared and keeps the value from
            ' any earlier lookup.
            If Not IsDBNull(reaader.Rows(0)("ft_airlines_UniId")) Then AirlineCode = GetArlineCode(reaader.Rows(0)("ft_airlines_UniId"))
            If reaader.Rows.Count > 0 Then
                FtPositionNumber = reaader.Rows(0)("ft_Number")
                Return reaader.Rows(0)
            End If
        End If
        Return Nothing
    End Function

End Class
