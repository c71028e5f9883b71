' Collects cash-receipt rows for one send type, copies each row's values into the class's output
' fields, and delivers each qualifying row for bookkeeping export. SaveCashReceiptDS refills the
' cash-receipt table and takes its candidate rows from CheckBeforeSending. For each row it runs
' CheckErrors, InitFields and BeforeSaving, fills the fields from the row and from the first
' bookkeeping-config row, then runs CheckErrors, AfterSaving and DeliverElement. The shared
' counters and flags (checkSum, old_Id, actualId, isFirstItem, type, ClosedElementsNumber) are
' reset before the loop. A final CheckErrors and LogSending run only when at least one row was
' delivered.
Imports CaltaVik.Globals

Partial Public MustInherit Class BookkeepingSending
    Inherits CaltaVik.AbstractModel

#Region "Fields"

#End Region

#Region "CashReceiptDS"
    ''' <summary>
    ''' Returns True only if at least one row reached DeliverElement; returns False when
    ''' CheckBeforeSending yields Nothing or no row qualifies.
    ''' </summary>
    Private Function SaveCashReceiptDS(ByVal sendType As Integer) As Boolean
        SetCashReceiptType(sendType)
        Dim ht As New Hashtable
        Dim saved As Boolean = False
        Dim row As DataRow

        ' The table is cleared before Fill so rows loaded by an earlier send do not remain
        ' alongside the fresh ones.
        DirectCast(DS, BookkeepingDS).isvBookkeeping_CashReceipt.Clear()
        CashReceiptDA.Fill(DirectCast(DS, BookkeepingDS).isvBookkeeping_CashReceipt)
        Dim rows() As DataRow = CheckBeforeSending(sendType)
        ' The closed-element counter for this send type and the current type are set before the
        ' Nothing check, so they are reset even when there is nothing to send.
        ClosedElementsNumber(sendType) = 0
        Me.type = sendType
        If rows Is Nothing Then Exit Function
        ' Listeners get InitSaving with the total row count. Every row with cashreg_BookKeeping
        ' set later sends one PerformStep, so skipped rows leave the progress total short.
        StatusText &= " kigyűjtése folyamatban..."
        ht.Add("Cmd", "InitSaving")
        ht.Add("StatusText", StatusText)
        ht.Add("Count", rows.Length())
        MyBase.NotifyAll(ht)

        ' These shared values must be reset here. CheckErrors reads them, and the first call in
        ' the loop has to see isFirstItem True.
        checkSum = 0
        old_Id = 0
        actualId = 0
        isFirstItem = True

        For Each row In rows
            actualId = row("cashrec_UniId")
            ' This runs before isFirstItem is cleared, so only the first row's call sees it as
            ' True.
            CheckErrors(sendType, False)
            isFirstItem = False

            InitFields()

            BeforeSaving(sendType)

            'Ft-os sorok generálása
            If CBool(row("cashreg_BookKeeping")) Then

                Me.a = RemoveEnterAndTab(row("cashrec_Name"))

                Me.b = row("cashreg_Prefix") & row("cashrec_Number")
                Me.InOut = row("cashreg_InOut")
                If Not IsDBNull(row("cashreg_cashregtype_UniId")) Then
                    Me.bf = row("cashreg_cashregtype_UniId")
                End If
                If Not IsDBNull(row("paymode_NameHun")) Then
                    Me.FizetesiModNev = row("paymode_NameHun")
                End If

                ' For send types 6 and 7 the sign follows cashreg_InOut. An outgoing row with
                ' PriceSumHUF 1234.567 gives bg = -1234.57. Other types take Price1..Price3
                ' unsigned.
                If sendType = 6 Or sendType = 7 Then
                    If CBool(row("cashreg_InOut")) Then
                        c = CDec(row("cashrec_PriceSum"))
                        bg = Math.Round(row("cashrec_PriceSumHUF"), 2) 'Nálaszáma cash-nél
                    Else
                        c = row("cashrec_PriceSum") * -1
                        bg = Math.Round(row("cashrec_PriceSumHUF") * -1, 2)
                    End If

                Else
                    c = CDec(row("cashrec_Price1"))
                    Me.Osszeg2 = CDec(row("cashrec_Price2"))
                    Me.Osszeg3 = CDec(row("cashrec_Price3"))
                    bg = Math.Round(row("cashrec_PriceSumHUF"), 2)
                End If

                If Not IsDBNull(row("res_Number")) Then
                    Me.f = row("res_Number")
                End If
                Me.g = row("cashrec_PositionNumber")
                ' Types 6, 7, 9, 10 and 11 always take the receipt date. The other types keep h
                ' unchanged when the bank receipt date is null.
                Select Case sendType
                    Case 6, 7, 9, 10, 11
                        Me.h = row("cashrec_Date_Only")

                    Case Else
                        If Not IsDBNull(row("cashrec_BankReceiptDate")) Then
                            Me.h = row("cashrec_BankReceiptDate")
                        End If

                End Select

                Me.i = row("cashrec_Date_Only")

                ' This requires istBookKeepingConfig to hold at least one row; all ledger lookups
                ' below read row 0.
                Dim dRow As DataRow = DirectCast(DS, BookkeepingDS).istBookKeepingConfig.Rows(0)
                'Setting the related main account
                If row("cashrec_inv_UniId") <> 0 AndAlso Not IsDBNull(row("inv_invtype_UniId")) Then
                    Select Case row("inv_invtype_UniId")
                        Case 1
                            If Not IsDBNull(row("inv_curr_UniId")) AndAlso row("inv_curr_UniId") = 1 Then
                                Me.k = dRow("bookcfg_Customer_T").ToString
                            ElseIf Not IsDBNull(row("inv_curr_UniId")) Then
                                Me.k = dRow("bookcfg_ExternalCustomer_T").ToString
                            End If
                        Case 2
                            If Not IsDBNull(row("inv_curr_UniId")) AndAlso row("inv_curr_UniId") = 1 Then
                                Me.k = dRow("bookcfg_Advance_T").ToString
                            ElseIf Not IsDBNull(row("inv_curr_UniId")) Then
                                Me.k = dRow("bookcfg_ExternalAdvance_T").ToString
                            End If
                    End Select
                ElseIf row("cashrec_supp_UniId") <> 0 Then
                    Select Case row("supp_supptype_UniId")
                        Case 1
                            If Not IsDBNull(row("supp_curr_UniId")) AndAlso row("supp_curr_UniId") = 1 Then
                                Me.k = dRow("bookcfg_Supplier_T").ToString
                            ElseIf Not IsDBNull(row("supp_curr_UniId")) Then
                                Me.k = dRow("bookcfg_ExternalSupplier_T").ToString
                            End If
                    End Select
                End If
                ' Whenever f holds a non-default value, this overrides whatever the type-based
                ' selection above put into k.
                If Me.f <> Nothing Then
                    Me.k = DirectCast(DS, BookkeepingDS).istBookKeepingConfig.Rows(0).Item("bookcfg_Customer_T").ToString
                End If
                dRow = Nothing

                ' For send type 8, c is replaced by a nonzero cashrec_PriceBase when the linked
                ' invoice or supplier currency id is greater than 1.
                If sendType = 8 Then
                    If (Not IsDBNull(row("inv_curr_UniId")) AndAlso (row("inv_curr_UniId") > 1)) OrElse (Not IsDBNull(row("supp_curr_UniId")) AndAlso (row("supp_curr_UniId") > 1)) Then
                        If Not IsDBNull(row("cashrec_PriceBase")) AndAlso
                        row("cashrec_PriceBase") <> 0 Then
                            Me.c = CDec(row("cashrec_PriceBase"))
                        End If
                    End If
                    ' An empty but non-null res_Number picks the customer ledger by the row's own
                    ' currency. Rows with no inv, supp or insinv link get "EGYEB" instead.
                    If Not IsDBNull(row("res_Number")) AndAlso row("res_Number") = "" Then
                        If row("curr_UniId") = 1 Then
                            Me.k = DirectCast(DS, BookkeepingDS).istBookKeepingConfig.Rows(0).Item("bookcfg_Customer_T").ToString
                        Else
                            Me.k = DirectCast(DS, BookkeepingDS).istBookKeepingConfig.Rows(0).Item("bookcfg_ExternalCustomer_T").ToString
                        End If
                    ElseIf (row("cashrec_inv_UniId") = 0 And row("cashrec_supp_UniId") = 0 And row("cashrec_insinv_UniId") = 0) Then
                        Me.s = "EGYEB"
                    End If
                    If row("cashrec_insinv_UniId") <> 0 Then
                        Me.s = "EGYEB"
                    End If
                Else
                    If row("cashrec_insinv_UniId") <> 0 Then
                        Me.s = "KP"
                    End If
                End If

                ' w comes from the _T register number for incoming rows and from the _K number for
                ' outgoing ones.
                If CBool(row("cashreg_InOut")) Then
                    Me.w = row("cashreg_Number_T")
                Else
                    If row("cashreg_InOut") = False Then
                        Me.w = row("cashreg_Number_K")
                    End If
                End If

                Dim source As DataRow = Nothing


                ' The linked document's currency is used only when PriceBase differs from
                ' PriceSum. Otherwise the register row's own currency name and rate are used.
                If Not IsDBNull(row("cashrec_inv_UniId")) AndAlso row("cashrec_inv_UniId") <> 0 _
                AndAlso Not IsDBNull(row("cashrec_PriceBase")) AndAlso row("cashrec_PriceBase") <> row("cashrec_PriceSum") Then
                    'Bizonylatból hívott esetben a bizonylat devizanemének kell feljönni alapból, nem az aktuális devizaneme a kasszának
                    source = GetCurrency(row("inv_curr_UniId"))
                ElseIf Not IsDBNull(row("cashrec_supp_UniId")) AndAlso row("cashrec_supp_UniId") <> 0 _
                    AndAlso Not IsDBNull(row("cashrec_PriceBase")) AndAlso row("cashrec_PriceBase") <> row("cashrec_PriceSum") Then
                    source = GetCurrency(row("supp_curr_UniId"))
                End If

                If Not source Is Nothing Then
                    Me.p = source("curr_Name")
                    Me.q = source("currrate_Rate")
                Else
                    Me.p = row("curr_Name")
                    Me.q = row("currrate_Rate")
                End If

                If Not IsDBNull(row("realserv_Name")) Then Me.r = row("realserv_Name")

                If Not IsDBNull(row("pretence_PlantCode")) Then Me.t = row("pretence_PlantCode")
                Me.Penztarkod = row("cashreg_Prefix")

                If Not IsDBNull(row("cashrec_Item1")) Then Me.x = RemoveEnterAndTab(row("cashrec_Item1"))
                If Not IsDBNull(row("cashrec_Item2")) Then Me.y = RemoveEnterAndTab(row("cashrec_Item2"))
                If Not IsDBNull(row("cashrec_Item3")) Then Me.z = RemoveEnterAndTab(row("cashrec_Item3"))

                ' These are assigned without the null guard used for x and ac's neighbours above.
                Me.af = RemoveEnterAndTab(row("cashrec_Item1"))
                Me.ac = RemoveEnterAndTab(row("cashrec_Name"))

                ' Register type 1 forces "KP" and overrides any value set by the send-type rules
                ' above.
                If row("cashreg_cashregtype_UniId") = 1 Then
                    Me.s = "KP"
                End If

                'Kifizetetlen költség dátuma
                If Not IsDBNull(row("inv_VATDate")) Then
                    Me.ad = row("inv_VATDate")
                Else
                    Me.ad = GetServerDate.Date()
                End If

                Me.bh = row("cashrec_UniId")
                If Not IsDBNull(row("cashreg_Prefix")) AndAlso Not IsDBNull(row("cashrec_Number")) Then
                    Me.ao = row("cashreg_Prefix") & row("cashrec_Number")
                End If
                If Not IsDBNull(row("cashrec_Item1")) Then Me.ax = RemoveEnterAndTab(row("cashrec_Item1"))

                If Not IsDBNull(row("inv_Number")) Then
                    ' The invoice number gets a slash and the last two digits of the makeout year,
                    ' e.g. "A17" with a four-digit year ending in 24 becomes "A17/24".
                    Me.bb = row("inv_Number") & "/" & CDate(row("inv_MakeoutDate")).Year.ToString.Substring(2, 2)
                    SaveClient(row)

                    'Amennyiben bizonylattal együtt küljük
                    If Not IsDBNull(row("inv_invtype_UniId")) AndAlso row("inv_invtype_UniId") = 3 Then
                        Me.k = DirectCast(DS, BookkeepingDS).istBookKeepingConfig.Rows(0).Item("bookcfg_Customer_T").ToString
                    End If

                End If

                ' s is set aside and cleared around SaveClientData. If s is still empty
                ' afterwards, the earlier value is put back.
                If Not IsDBNull(row("supp_Number")) Then
                    Dim tmp As String = Me.s
                    Me.s = ""
                    Me.bc = row("supp_Number")
                    If Not IsDBNull(row("supp_client_UniId")) Then
                        SaveClientData(row("supp_client_UniId"))
                    End If
                    ' The second character of supp_Number decides the ledger. "B" selects
                    ' bookcfg_Supplier_T; any other character selects the external supplier
                    ' ledger.
                    If CStr(row("supp_Number")).Substring(1, 1) = "B" Then
                        Me.k = DirectCast(DS, BookkeepingDS).istBookKeepingConfig.Rows(0).Item("bookcfg_Supplier_T").ToString
                    Else
                        Me.k = DirectCast(DS, BookkeepingDS).istBookKeepingConfig.Rows(0).Item("bookcfg_ExternalSupplier_T").ToString
                    End If
                    If Me.s = "" Then Me.s = tmp
                End If

                'Biztosításnál?
                If Not row("cashrec_insinv_UniId") = 0 Then
                    If Not IsDBNull(row("insinv_Number")) Then
                        BiztositasSzamlaSorszama = row("Biztosito") & row("insinv_Number")
                    End If
                    ' An insurance config found for the insurer's TechId replaces k with its
                    ' ledger number. When there is none, k keeps its earlier value.
                    If Not GetBookkeepingConfigInsurance(row("insinv_insco_TechId")) Is Nothing Then
                        Me.k = GetBookkeepingConfigInsurance(row("insinv_insco_TechId"))("bookcfgins_LedgerNum_T")
                    End If
                End If

                If row("cashreg_cashregtype_UniId") = 4 Then '4 a Credit Card id-ja
                    ' Fallbacks for s apply only while it is still empty, in this order: "CC" for
                    ' register type 4, then "KP" for send types 6 and 7, then "EGYEB" for
                    ' everything else.
                    If Me.s = Nothing OrElse Me.s = "" Then
                        Me.s = "CC"
                    End If
                End If

                If Me.s = Nothing OrElse Me.s = "" Then
                    If sendType = 6 Or sendType = 7 Then
                        Me.s = "KP"
                    End If
                End If

                If Me.s = "" Then
                    Me.s = "EGYEB"
                End If

                'Stornozottak kezelése
                SetStorno(row, sendType)

                If Not IsDBNull(row("cashreg_RegisterBook")) Then Me.iktatokonyv = row("cashreg_RegisterBook")

                ' When only the foreign amount is known, bg is derived from the rate. For example,
                ' c = 100, rate 400 and PriceSum 100 give bg = 40000.
                If c <> 0 AndAlso bg = 0 Then
                    bg = row("currrate_Rate") * row("cashrec_PriceSum")
                End If


                'Pretence is setting the related related main account
                If Not IsDBNull(row("cashrec_pretence_UniId")) AndAlso row("cashrec_pretence_UniId") <> 0 Then
                    If Not IsDBNull(row("pretence_LedgerNumInterior")) Then
                        Me.k = row("pretence_LedgerNumInterior")
                    End If
                End If

                ' A row with no inv, supp, res or insinv link is delivered only when it has a
                ' pretence. Otherwise it is not delivered, but old_Id and the progress step are
                ' still updated.
                If (IsDBNull(row("cashrec_inv_UniId")) OrElse row("cashrec_inv_UniId") = 0) AndAlso _
                        (IsDBNull(row("cashrec_supp_UniId")) OrElse row("cashrec_supp_UniId") = 0) AndAlso _
                        (IsDBNull(row("cashrec_res_TechId")) OrElse row("cashrec_res_TechId") = 0) AndAlso _
                        (IsDBNull(row("cashrec_insinv_UniId")) OrElse row("cashrec_insinv_UniId") = 0) Then

                    If Not (IsDBNull(row("cashrec_pretence_UniId")) OrElse row("cashrec_pretence_UniId") = 0) Then
                        CheckErrors()
                        AfterSaving(sendType)
                        DeliverElement(row("cashrec_UniId"), sendType)
                        saved = True
                    End If

                Else
                    CheckErrors()
                    AfterSaving(sendType)
                    DeliverElement(row("cashrec_UniId"), sendType)
                    saved = True
                End If

                ' Records the id just processed so the next iteration can see it as the previous
                ' one.
                old_Id = row("cashrec_UniId")

                ht.Clear()
                ht.Add("Cmd", "PerformStep")
                MyBase.NotifyAll(ht)
            End If
        Next

        ' The closing CheckErrors call and the log entry are made only when something was
        ' delivered.
        If saved Then
            CheckErrors(sendType, True)
        End If

        If saved Then LogSending(sendType)

        Return saved

    End Function
#End Region

End Class
