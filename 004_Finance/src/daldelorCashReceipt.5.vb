Imports CaltaVik.Globals
Imports CaltaVik

Partial Public Class daldelorCashReceipt
    Inherits CaltaVik.DataForm

#Region " INNER VARIABLES "

#End Region

    ''' <summary>
    ''' Each check either sets or clears its own error marker, so markers from an earlier failed
    ''' save disappear once fixed. e.Cancel only accumulates, so several fields can be flagged
    ''' in one pass. Only some checks leave early; the rest still write computed prices into the
    ''' current row after the save is already cancelled.
    ''' </summary>
    Private Sub daldelorCashReceipt__Save(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.SaveEventArg) Handles Me._Save
        If (c_cashrec_Name.Text.Length = 0) Then
            ErrorProvider.SetError(c_cashrec_Name, GetMessage(32))
            e.Cancel = True
        Else
            ErrorProvider.SetError(c_cashrec_Name, "")
        End If

        If (c_cashrec_Item1.Text.Length = 0) Then
            ErrorProvider.SetError(c_cashrec_Item1, GetMessage(33))
            TabControl1.SelectedTab = TabPage1
            e.Cancel = True
        Else
            ErrorProvider.SetError(c_cashrec_Item1, "")
        End If

        ' Only zero is rejected; a negative amount passes this check.
        If (cashrec_Price1.Value = 0) Then
            ErrorProvider.SetError(cashrec_Price1, GetMessage(34))
            TabControl1.SelectedTab = TabPage1
            e.Cancel = True
        Else
            ErrorProvider.SetError(cashrec_Price1, "")
        End If

        ' This error is set elsewhere and only read here. Leaving now stops the save before
        ' any price or token value is written.
        If (ErrorProvider.GetError(n_res_Number).Length > 0) Then
            TabControl1.SelectedTab = TabPage2
            e.Cancel = True
            Exit Sub
        End If

        ' The register type and currency always come from the first row of _CashReg_Table, so
        ' that table must hold at least one row before saving.
        Select Case _CashReg_Table.Rows(0).Item("cashreg_cashregtype_UniId")
            Case 2 'átutalás
                If (cashrec_BankReceiptNumber.Text.Length = 0) Then
                    ErrorProvider.SetError(cashrec_BankReceiptNumber, GetMessage(199))
                    TabControl1.SelectedTab = TabPage2
                    cashrec_BankReceiptNumber.Focus()
                    e.Cancel = True
                Else
                    ErrorProvider.SetError(cashrec_BankReceiptNumber, "")
                End If
            Case 4, 5, 9 'Átutalás idegen valutában, idegen pénztárbók átvezetése, DE utalás
                ' These two checks read the bound row, not the text boxes, and clear
                ' their error once the value is present.
                If (ParentTableCM.Current("cashrec_BankAccountNumber").length = 0) Then
                    ErrorProvider.SetError(c_cashrec_BankAccountNumber, "Kötelező mező.")
                    TabControl1.SelectedTab = TabPage2
                    e.Cancel = True
                Else
                    ErrorProvider.SetError(c_cashrec_BankAccountNumber, "")
                End If
                If (ParentTableCM.Current("cashrec_TransNumber").length = 0) Then
                    ErrorProvider.SetError(c_cashrec_TransNumber, "Kötelező mező.")
                    TabControl1.SelectedTab = TabPage2
                    e.Cancel = True
                Else
                    ErrorProvider.SetError(c_cashrec_TransNumber, "")
                End If
        End Select

        ' An own-type token with a number but no member number blocks the save before any
        ' prices are converted.
        If UseTokenCode AndAlso (CashReceiptDS.istTokenType.Select("tokentype_UniId=" & ParentTableCM.Current.Item("cashrec_tokentype_TechId").ToString).Length > 0) _
            AndAlso CashReceiptDS.istTokenType.Select("tokentype_UniId=" & ParentTableCM.Current.Item("cashrec_tokentype_TechId").ToString)(0).Item("tokentype_Own") _
            AndAlso (c_cashrec_TokenMemberNumber.Text.Length = 0) AndAlso (c_cashrec_TokenNumber.Text.Length > 0) Then
            MsgBox(GetMessage(354), MsgBoxStyle.Exclamation, "Hiba")
            c_cashrec_TokenMemberNumber.Focus()
            e.Cancel = True
            Exit Sub
        End If

        ' Each line is rounded on its own and the total is the sum of the rounded lines. For
        ' example, rate 390.5 × 10.00 = 3905 and × 2.50 = 976.25 → 976, giving a total of
        ' 4881. Math.Round rounds halves to even, so 0.5 → 0 and 1.5 → 2.
        If ((_CashReg_Table.Rows(0).Item("cashreg_cashregtype_UniId") = 1) Or (_CashReg_Table.Rows(0).Item("cashreg_cashregtype_UniId") = 3)) Then
            'Nem alkalmazunk a bolt kasszánál pont kerekítést! (Pl. 1,1% eurós árfolyamkor ha minden forintos tételt lefelé kerekitettünk, akkor a bolt kasszánál mi történne?)
            ParentTableCM.Current.Item("cashrec_PriceHUF1") = Math.Round(CurrencyRate.Value * ParentTableCM.Current.Item("cashrec_Price1"))
            ParentTableCM.Current.Item("cashrec_PriceHUF2") = Math.Round(CurrencyRate.Value * ParentTableCM.Current.Item("cashrec_Price2"))
            ParentTableCM.Current.Item("cashrec_PriceHUF3") = Math.Round(CurrencyRate.Value * ParentTableCM.Current.Item("cashrec_Price3"))
            ParentTableCM.Current.Item("cashrec_PriceSumHUF") = ParentTableCM.Current.Item("cashrec_PriceHUF1") + ParentTableCM.Current.Item("cashrec_PriceHUF2") + ParentTableCM.Current.Item("cashrec_PriceHUF3")
            ParentTableCM.Current.Item("cashrec_PricePayed") = ParentTableCM.Current.Item("cashrec_PriceSum")
            ParentTableCM.Current.Item("cashrec_PriceBase") = ParentTableCM.Current.Item("cashrec_PriceSum")
        Else
            'A fordítások kezelése (árváltozás Ft-ban)
            Dim i, j As Byte
            ' Visits every pair i<j in the order (0,1),(0,2),(0,3),(1,2),(1,3),(2,3), so Curr
            ' needs at least four elements. Later pairs read values written by earlier ones:
            ' PriceBase at (1,2) uses the PricePayed set at (0,1). When several pairs match,
            ' the last one that writes PriceHUF1 wins.
            For i = 0 To 3
                For j = i To 3
                    If (i <> j) And (Curr(i) = Curr(j)) Then
                        'Mindig az i-vel azonos pénznemű j-be fordítjuk az Ft-ot!
                        Select Case j
                            Case 1 'hitelező fizetése alapértelmezéssel nem transzferálódik!
                                ParentTableCM.Current.Item("cashrec_PricePayed") = ParentTableCM.Current.Item("cashrec_Price1")
                            Case 2 'egyenleg mindig visszavezetésre kerül
                                Select Case i
                                    Case 0
                                        ParentTableCM.Current.Item("cashrec_PriceBase") = ParentTableCM.Current.Item("cashrec_Price1")
                                    Case 1 'hitelező fizetése alapértelmezéssel nem transzferálódik!
                                        ParentTableCM.Current.Item("cashrec_PriceBase") = ParentTableCM.Current.Item("cashrec_PricePayed")
                                End Select
                            Case 3
                                'dolgozó átvezetése csak forint tétel változás esetén etárgyilag indokolt
                                Select Case i
                                    Case 0
                                        ParentTableCM.Current.Item("cashrec_PriceHUF1") = ParentTableCM.Current.Item("cashrec_Price1")
                                    Case 1 'Ha változott az összeg forintban, akkor csak ezzel párhuzamosan lehet transzferálni a valuta értéket
                                        ParentTableCM.Current.Item("cashrec_PriceHUF1") = ParentTableCM.Current.Item("cashrec_PricePayed")
                                    Case 2 'Nem transzferálunk forinttal veszteséget!
                                        ParentTableCM.Current.Item("cashrec_PriceHUF1") = ParentTableCM.Current.Item("cashrec_PriceBase")
                                End Select
                        End Select
                    End If
                Next
            Next
            ' The total is recomputed because the loop may have overwritten PriceHUF1.
            ParentTableCM.Current.Item("cashrec_PriceSumHUF") = ParentTableCM.Current.Item("cashrec_PriceHUF1") + ParentTableCM.Current.Item("cashrec_PriceHUF2") + ParentTableCM.Current.Item("cashrec_PriceHUF3")
        End If
        ' A type 3 save is refused if the token code failed, or if no token number was typed
        ' while an own-type token is selected.
        If _CashReg_Table.Rows(0).Item("cashreg_cashregtype_UniId") = 3 Then 'torpedó
            'Ez vagy kézzel bevitt, vagy listából választott tokent l.Aztán vagy van tokenSZÁM vagy nincs!
            'eltérő traktja van annak aki listából választ, és attól aki kézzel visz be.
            'Ha nincs helyes tokenKÓD
            If (TokenIsOK = False) Or ((c_cashrec_TokenNumber.Text.Length = 0) AndAlso (Not n_cashrec_tokentype_Id.SelectedValue Is Nothing) AndAlso _
                (ExecuteScalar("SELECT tokentype_Own FROM istTokenType WHERE tokentype_UniId=" & ParentTableCM.Current.Item("cashrec_tokentype_TechId").ToString, Nothing, False))) Then
                TabControl1.SelectedIndex = 1
                c_cashrec_TokenNumber.Focus()
                e.Cancel = True
                Exit Sub
            End If
        End If

        ' Type 2 also ran the currency-pair branch above; this replaces whatever that
        ' branch put into PriceHUF1 and recomputes the total.
        If _CashReg_Table.Rows(0).Item("cashreg_cashregtype_UniId") = 2 Then 'transfer
            ParentTableCM.Current.Item("cashrec_PriceHUF1") = Math.Round(CurrencyRate.Value * ParentTableCM.Current.Item("cashrec_Price1"))
            ParentTableCM.Current.Item("cashrec_PriceSumHUF") = ParentTableCM.Current.Item("cashrec_PriceHUF1") + ParentTableCM.Current.Item("cashrec_PriceHUF2") + ParentTableCM.Current.Item("cashrec_PriceHUF3")
        End If

        ' Refreshes the bound controls so they show the computed values before the last check.
        ParentTableCM.Refresh()

        ' A receipt whose currency differs from the register's currency needs a nonzero paid
        ' amount.
        If (Not (ParentTableCM.Current("cashrec_curr_UniId") = _CashReg_Table.Rows(0).Item("cashreg_curr_UniId"))) And (ParentTableCM.Current("cashrec_PricePayed") = 0) Then
            ErrorProvider.SetError(n_cashrec_PricePayed, "Kötelező mező.")
            TabControl1.SelectedTab = TabPage1
            e.Cancel = True
        Else
            ErrorProvider.SetError(n_cashrec_PricePayed, "")
        End If

        ' A type 3 receipt's token is marked in the database once no check has cancelled the
        ' save: status 5, this office, the reservation number and the current date. Single quotes
        ' are doubled so the values fit inside the SQL string literals.
        If (Not e.Cancel) AndAlso _CashReg_Table.Rows(0).Item("cashreg_cashregtype_UniId") = 3 _
            AndAlso (c_cashrec_TokenNumber.Text.Length > 0) AndAlso (ExecuteScalar("SELECT tokentype_Own FROM istTokenType WHERE tokentype_UniId=" & ParentTableCM.Current.Item("cashrec_tokentype_TechId").ToString, Nothing, False)) Then
            Dim sq As String = "UPDATE istTokenDetail SET tokendet_tokenstat_UniId=5, tokendet_office_TechId=" & CObj(Me.MdiParent).OfficeTechID_Client.ToString _
                & ", tokendet_ReservationNumber='" & Replace(Convert.ToString(ParentTableCM.Current("res_Number")), "'", "''") & "', tokendet_PayDate=GETDATE() WHERE tokendet_Number='" _
                & Replace(Convert.ToString(ParentTableCM.Current("cashrec_TokenNumber")), "'", "''") & "'"
            ExecuteNonQurey(sq, Nothing, False)
        End If
    End Sub

End Class
