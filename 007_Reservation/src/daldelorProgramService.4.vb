' Handles the add, modify, delete, cancel and save buttons for the service-price rows bound
' through ServicePriceCM, and applies defaults when a service rule is chosen. Add and Modify open
' the price input through OpenServPriceInput and set ServicePrice_State. Cancel and Save close the
' input and set the state back to Nothing; Cancel discards the pending edit and Save commits it.
' n_servprice_servrule_UniId_Validated changes fields only while the state is not Nothing, so both
' opening handlers set the state before they call it. Removing the last row disables the modify,
' multiple and delete buttons.
Partial Public Class daldelorProgramService
    Inherits CaltaVik.DataForm

    Private Sub AddNewBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddNewBTN.Click
        '############ Árak hozzáadása gomb ############

        Dim MyRow As DataRow

        'A táblázat letiltása és a hozzáadás elkezdése
        Me.ServicePriceGrid.Enabled = False
        ' AddNew starts a pending row that becomes Current. The grid is locked first so the user
        ' cannot move to another row while the new one is open.
        ServicePriceCM.AddNew()

        'Az input mező kinyitása
        If OpenServPriceInput() Then

            'Alapértelmezett érték beállítása
            ServicePriceCM.Current.Item("servprice_B2B") = Me.ParentTableCM.Current.Item("progserv_B2B")
            ServicePriceCM.Current.Item("servprice_B2C") = Me.ParentTableCM.Current.Item("progserv_B2C")

            'A központban beállított árrés
            MyRow = CaltaVik.Globals.ExecuteReader( _
           "SELECT center_DefaultCurrency_UniId, center_DefaultSupplierCurrency_UniId, center_GeneralProfit " & _
           "FROM istCenter " & _
           "WHERE center_SysActive = 1 AND center_TechId = " & CType(Me.MdiParent, Object).CenterTechID.ToString(), _
           MyBase.Connection, Nothing, False, Nothing, -1).Rows(0)

            'Általános értékek elfogadása alapértelmezettnek
            ServicePriceCM.Current.Item("servprice_pricecurr_UniId") = MyRow("center_DefaultCurrency_UniId")
            ' Both currencies and the general profit come from the active center row that matches
            ' the parent form's CenterTechID. Rows(0) requires that row to exist.
            ServicePriceCM.Current.Item("servprice_supplycurr_UniId") = MyRow("center_DefaultSupplierCurrency_UniId")
            Today = CDate(CaltaVik.Globals.ExecuteScalar("SELECT GETDATE()", Nothing, False))
            ' RealServRow is the realize-service row of the parent program service, looked up by
            ' its TechId. Indexing with (0) requires a match.
            RealServRow = Me.ProgramServiceDS.istRealizeService.Select("realserv_TechId = " & ParentTableCM.Current.Item("progserv_realizeservice_TechId").ToString())(0)

            'Alapértelmezett érték, ha csomag szolgáltatás
            If RealServRow.pretence_Package Then
                ' The margin is defaulted only for package services and only when the center's
                ' profit is positive. For example, a GeneralProfit of 15 sets MarginPercent to 15
                ' and turns the percent flag on, while 0 leaves both untouched.
                If MyRow("center_GeneralProfit") > 0 Then
                    'Automatikusan beállított árrés százalék
                    ServicePriceCM.Current.Item("servprice_MarginPercent") = MyRow("center_GeneralProfit")
                    ServicePriceCM.Current.Item("servprice_MarginPrecentBit") = 1
                End If
            End If

            'Alapértelmezett szolgáltatási szabály = Alapár
            ServicePriceCM.Current.Item("servrule_Name") = "Alapár"

            'A szolgáltatás kezdő és vég dátuma egyezzen meg a mai nappal
            ServicePriceCM.Current.Item("servprice_DateFrom") = Today.Date
            ' Both ends are set to the same server date, so a new price starts as a one-day range
            ' that passes the DateFrom <= DateTo check in SaveBTN_Click.
            ServicePriceCM.Current.Item("servprice_DateTo") = Today.Date
            Me.servprice_DateFrom.Value = Today.Date

            'Hozzáadási mód beállítása
            Call n_servprice_pricecurr_UniId_SelectedValueChanged(Me, Nothing)
            ' These handlers are invoked directly so their side effects run for the defaulted
            ' currencies as if the user had picked them.
            Call n_servprice_supplycurr_UniId_SelectedValueChanged(Me, Nothing)

            ' The state must be Add before the rule validation below, which does nothing while the
            ' state is Nothing.
            Me.ServicePrice_State = CaltaVik.Enums.FormStates.Add

            ' Rewrites the price flags for the rule currently selected in the combo, then replays
            ' its selection-change handler.
            n_servprice_servrule_UniId_Validated(Me, Nothing)
            n_servprice_servrule_UniId_SelectedIndexChanged(Me, Nothing)

            ' The margin checkbox handler is replayed only when that checkbox is usable for the
            ' current setup.
            If Me.servprice_MarginPercentBit.Enabled Then
                servprice_MarginPercentBit_CheckedChanged(Me, Nothing)
            End If
            n_servprice_brokzonename_UniId_SelectedValueChanged(Me, Nothing)

            servprice_DateFrom.Focus()
        Else
            'Elvetek a hozzáadást
            Me.ServicePriceCM.CancelCurrentEdit()
            ' The input could not be opened, so the pending row has been dropped and the grid is
            ' unlocked again.
            Me.ServicePriceGrid.Enabled = True
        End If
    End Sub

    Private Sub ModifyBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ModifyBTN.Click
        '############ Árak módosítása gomb ############

        If Me.OpenServPriceInput() Then
            ' The state is set to Edit before the validation call, because that call is ignored
            ' while the state is Nothing.
            Me.ServicePrice_State = CaltaVik.Enums.FormStates.Edit

            n_servprice_servrule_UniId_Validated(Nothing, Nothing)

            ' A brokerage zone value of 0 means no zone is chosen, and the brokerage fields stay
            ' editable. With a zone chosen, the amount, the percent and the toggle are all locked.
            If Me.n_servprice_brokzonename_UniId.SelectedValue = 0 Then
                'Alapértelemezett, tovább engedélyezett oszlopok
                servprice_BrokeragePercentBit.Enabled = True
                ' The checkbox decides which brokerage field is editable. Checked makes the
                ' percent editable and locks the amount; unchecked does the reverse.
                If servprice_BrokeragePercentBit.Checked Then
                    n_servprice_Brokerage.Enabled = False
                    n_servprice_BrokeragePercent.Enabled = True
                Else
                    n_servprice_Brokerage.Enabled = True
                    n_servprice_BrokeragePercent.Enabled = False
                End If
            Else
                'Alapértelemezett, tovább letiltandó oszlopok
                n_servprice_Brokerage.Enabled = False
                n_servprice_BrokeragePercent.Enabled = False
                servprice_BrokeragePercentBit.Enabled = False
            End If
        End If
    End Sub

    Private Sub DeleteBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteBTN.Click
        '############ Árak törlése gomb ############

        'Üzenet
        If MsgBox(CaltaVik.Globals.GetMessage(173), MsgBoxStyle.YesNo + MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2, Me.Text) = MsgBoxResult.Yes Then
            'Érték törlése
            ServicePriceCM.RemoveAt(ServicePriceCM.Position)
            ' Once the last row is removed there is nothing left to modify, multiply or delete.
            If ServicePriceCM.Count = 0 Then
                'Gombok letiltása
                ModifyBTN.Enabled = False
                MultipleBTN.Enabled = False
                DeleteBTN.Enabled = False
            End If
        End If
    End Sub

    Private Sub CancelBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelBTN.Click
        '############### Input mező elvetése ###############

        'Beállítja az aktuális funkcionális állapotot mely már nem módosít, hozzáad, semmi
        Me.ServicePrice_State = CaltaVik.Enums.FormStates.[Nothing]

        'Bezárja az input raktert
        CloseServPriceInput()
        ' This discards the pending edit. A row begun by AddNewBTN_Click is dropped, and an edited
        ' row returns to its previous values.
        Me.ServicePriceCM.CancelCurrentEdit()
    End Sub

    Private Sub SaveBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveBTN.Click
        '############ Árak mentése gomb ############

        Dim ok As Object
        ' ok is typed Object but only ever holds a Boolean, which is read through CBool.
        Dim ErrStr As String

        'Minden jó marad, ha nincs hiba
        ok = True
        ErrStr = ""

        'Dátum ellenőrzés, ne tudjanak állítani inputal hibás adatot
        If servprice_DateFrom.Value > servprice_DateTo.Value Then
            If ErrStr.Length = 0 Then
                ErrStr = CaltaVik.Globals.GetMessage(211)
            Else
                ErrStr = ErrStr & System.Environment.NewLine & CaltaVik.Globals.GetMessage(211)
            End If
            ok = False
        End If
        ' Passing an empty string clears any earlier marker, so a check that now passes removes
        ' the old error.
        ErrorProvider.SetError(servprice_DateFrom, ErrStr)

        'Árrés van és nincs mértékegység
        ErrStr = ""
        ' A unit type of 0 counts as missing only while the unit combo is visible. The error is
        ' shown on the gross price field.
        If CBool((n_servprice_priceunittype_UniId.SelectedValue = 0) And n_servprice_priceunittype_UniId.Visible) Then
            If ErrStr.Length = 0 Then
                ErrStr = CaltaVik.Globals.GetMessage(272)
            Else
                ErrStr = ErrStr & System.Environment.NewLine & CaltaVik.Globals.GetMessage(272)
            End If
            ok = False
        End If
        ErrorProvider.SetError(n_servprice_PriceGross, ErrStr)

        'Nincs hozzátársítva a köteleső adatokhoz
        If Me.ServicePriceCM.Current("servprice_servrule_UniId") = 0 Then
            ErrorProvider.SetError(n_servprice_servrule_UniId, CaltaVik.Globals.GetMessage(143))
            ok = False
        End If

        'Mentési eljárás
        If CBool(ok) Then

            'Az átmeneti tárolás áthozza az adatbázisba
            ' The price takes what its fields show (the net and VAT set as the gross was left, too):
            ' Mono's EndCurrentEdit doesn't take them.
            For Each b As Binding In Me.ServicePriceCM.Bindings
                b.WriteValue()
            Next
            ' The edit is committed and the input closed only when all three checks pass. A
            ' failing save leaves the input open with every failing field marked at once, so the
            ' user can correct them.
            Me.ServicePriceCM.EndCurrentEdit()

            'Mivel mentési eljárás csak egy előzőleg megnyitott input tudja indítani, innen kezdve biztosan legrosszabb esetben
            'az előtte megnyitott input "alap·llapotára" vissza kell állítani
            CloseServPriceInput()

            'Állapot vissza állítása
            Me.ServicePrice_State = CaltaVik.Enums.FormStates.[Nothing]
        End If
    End Sub

    Private Sub n_servprice_servrule_UniId_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles n_servprice_servrule_UniId.Validated
        ' Nothing happens without a selected rule or outside Add and Edit. This lets the control's
        ' own Validated event fire harmlessly when no input is open.
        If Not Me.n_servprice_servrule_UniId.SelectedValue Is Nothing Then
            If Not Me.ServicePrice_State = CaltaVik.Enums.FormStates.[Nothing] Then

                'Szolgáltatási szabály típusa
                Dim MyRow As ProgramServiceDS.istServiceRuleRow = CType( _
                Me.ProgramServiceDS.istServiceRule.Select("servrule_UniId = " & Me.n_servprice_servrule_UniId.SelectedValue.ToString())(0), _
                ProgramServiceDS.istServiceRuleRow)
                ' The rule type decides which fields are reset. Type 1 switches to gross pricing
                ' with a margin percent. Types 2 and 6 zero every price and margin figure and
                ' switch to price and brokerage percentages. Type 5 zeroes the figures and flags.
                ' Any other type leaves the price fields as they are, but the rule name is still
                ' copied below.
                Select Case MyRow("servrule_servruletype_UniId")
                    Case 1
                        'Egyszerű ár
                        ServicePriceCM.Current("servprice_Supply") = 0
                        ServicePriceCM.Current("servprice_Gross") = 1
                        ServicePriceCM.Current("servprice_PricePercentBit") = 0
                        ServicePriceCM.Current("servprice_PricePercent") = 0
                        ServicePriceCM.Current("servprice_MarginPrecentBit") = 1
                    Case 2, 6
                        'Brutto és Nettó ár beállítása
                        ServicePriceCM.Current("servprice_Supply") = 0
                        ServicePriceCM.Current("servprice_Gross") = 0
                        ServicePriceCM.Current("servprice_PricePercentBit") = 1
                        ServicePriceCM.Current("servprice_PriceGross") = 0
                        ServicePriceCM.Current("servprice_PriceNet") = 0
                        ServicePriceCM.Current("servprice_PriceVat") = 0
                        ServicePriceCM.Current("servprice_Margin") = 0
                        ServicePriceCM.Current("servprice_MarginPercent") = 0
                        ServicePriceCM.Current("servprice_MarginPrecentBit") = 0
                        ServicePriceCM.Current("servprice_SupplyPrice") = 0
                        ServicePriceCM.Current("servprice_BrokeragePercentBit") = 1
                    Case 5
                        'Kedvezmény
                        ServicePriceCM.Current("servprice_Supply") = 0 'false
                        ServicePriceCM.Current("servprice_Gross") = 0 'false
                        ServicePriceCM.Current("servprice_PricePercentBit") = 0 'false
                        ServicePriceCM.Current("servprice_PriceGross") = 0
                        ServicePriceCM.Current("servprice_PriceNet") = 0
                        ServicePriceCM.Current("servprice_PriceVat") = 0
                        ServicePriceCM.Current("servprice_Margin") = 0
                        ServicePriceCM.Current("servprice_MarginPercent") = 0
                        ServicePriceCM.Current("servprice_MarginPrecentBit") = 0 'false
                        ServicePriceCM.Current("servprice_PricePercent") = 0
                        'Nincs kitöltve mezők alaphelyzetbe állítása
                        If Not MyRow.servrule_Day Then
                            ServicePriceCM.Current("servprice_ExtensionFrom") = 0
                            ServicePriceCM.Current("servprice_ExtensionTo") = 0
                        End If
                        If Not MyRow.servrule_WeekDays Then
                            ServicePriceCM.Current("servprice_Monday") = False
                            ServicePriceCM.Current("servprice_Tuesday") = False
                            ServicePriceCM.Current("servprice_Wednesday") = False
                            ServicePriceCM.Current("servprice_Thursday") = False
                            ServicePriceCM.Current("servprice_Friday") = False
                            ServicePriceCM.Current("servprice_Saturday") = False
                            ServicePriceCM.Current("servprice_Sunday") = False
                        End If
                End Select

                'Ha változik a szolgáltatási szabály, akkor megváltozik a szolgáltatás is
                Me.ServicePriceCM.Current("servrule_Name") = n_servprice_servrule_UniId.Text

                ' Refresh makes the bound controls show the values written directly into the
                ' current row above.
                Me.ServicePriceCM.Refresh()
                ' This clears the missing-rule marker set by SaveBTN_Click once an actual rule is
                ' selected.
                If Not Me.n_servprice_servrule_UniId.SelectedValue = 0 Then
                    ErrorProvider.SetError(Me.n_servprice_servrule_UniId, "")
                End If
            End If
        End If
    End Sub

End Class
