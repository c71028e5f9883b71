' Drives the service-price editor of the program-service form. OpenServPriceInput switches the
' form into edit mode, the rule-combo handler rearranges the price panels to suit the selected
' service rule's type, and CloseServPriceInput returns the form to browse mode. SaveBTN.Visible
' doubles as the edit-mode flag: the open and close methods set and clear it, and the rule handler
' reads it. Edits should always run open, then close, so that buttons, navigator state and enabled
' fields go back to a consistent state.
Imports CaltaVik

Partial Public Class daldelorProgramService
    Inherits CaltaVik.DataForm

#Region " Friend WithEvents Declarations "

#End Region

#Region "Variables"

#End Region

#Region "Private Sub"

    ''' <summary>
    ''' Returns False and marks the realize-service combo with an error when no realize service is
    ''' chosen, leaving the form in browse mode. Otherwise it unlocks the price fields and returns
    ''' True.
    ''' </summary>
    Private Function OpenServPriceInput() As Boolean
        'Check if there is RealizeService selected
        If ParentTableCM.Current.Item("progserv_RealizeService_TechId") = 0 Then
            ErrorProvider.SetError(n_progserv_RealizeService_TechId, GetMessage(135))
            n_progserv_RealizeService_TechId.Focus()
            Return False
        End If

        ' Swaps the Add/Modify/Delete buttons for Save/Cancel. The rule handler later treats
        ' SaveBTN.Visible as meaning an edit is open.
        AddNewBTN.Visible = False
        ModifyBTN.Visible = False
        MultipleBTN.Enabled = False
        DeleteBTN.Visible = False
        MultipleBTN.Enabled = False
        SaveBTN.Visible = True
        CancelBTN.Visible = True
        ServicePriceGrid.Enabled = False
        ' Brokerage amount and brokerage percent are mutually exclusive, and the current price
        ' row's percent bit decides which one is editable.
        n_servprice_Brokerage.Enabled = Not ServicePriceCM.Current("servprice_BrokeragePercentBit")
        n_servprice_BrokeragePercent.Enabled = ServicePriceCM.Current("servprice_BrokeragePercentBit")
        ' Puts the MDI navigator into edit state. CloseServPriceInput restores it from FormState.
        CType(MdiParent, MainForm).NavigatorState = CaltaVik.Enums.FormStates.STATE_EDIT
        ' The specific Enabled settings below come after this bulk call, so they decide the final
        ' state of those controls.
        OpenCloseInput(ServicePrice_TabPage, True, "INPUT", "CONTROL")
        ' Gross pricing locks the net field. Supply pricing only unlocks gross and leaves net as
        ' the bulk call set it.
        If servprice_Gross.Checked Then
            n_servprice_PriceGross.Enabled = True
            n_servprice_PriceNet.Enabled = False
        End If
        If servprice_Supply.Checked Then
            n_servprice_PriceGross.Enabled = True
        End If
        ' The realize service is frozen while its prices are edited. CloseServPriceInput
        ' re-enables it.
        n_progserv_RealizeService_TechId.Enabled = False

        ' Index (0) takes the first matching row. If no row has this TechId, indexing the empty
        ' array throws IndexOutOfRangeException.
        RealServRow = ProgramServiceDS.istRealizeService.Select("realserv_TechId = " _
            & ParentTableCM.Current.Item("progserv_realizeservice_TechId").ToString)(0)
        ' Margin fields apply only to package-type realize services that are not priced by supply.
        ' Within those, the margin percent bit picks percent or amount, for example a checked bit
        ' enables MarginPercent and disables Margin.
        If RealServRow.pretence_Package = True And servprice_Supply.Checked <> True Then
            servprice_MarginPercentBit.Enabled = True
            If servprice_MarginPercentBit.Checked = True Then
                'yüzdelik
                n_servprice_Margin.Enabled = False
                n_servprice_MarginPercent.Enabled = True
            Else
                'miktarsal
                n_servprice_Margin.Enabled = True
                n_servprice_MarginPercent.Enabled = False
            End If
        End If

        ' Trip length and start days inputs open only when the selected rule's Day or WeekDays
        ' flag is set.
        Dim I_ROW As ProgramServiceDS.istServiceRuleRow = _
                    Me.ProgramServiceDS.istServiceRule.Select( _
                    "servrule_UniId = " & n_servprice_servrule_UniId.SelectedValue.ToString)(0)

        If I_ROW.servrule_Day = True Then
            OpenCloseInput(TripLengthGB, True, "INPUT", "CONTROL")
        End If
        If I_ROW.servrule_WeekDays = True Then
            OpenCloseInput(StartDaysGB, True, "INPUT", "CONTROL")
        End If

        servprice_DateFrom.Focus()
        Return True
    End Function

    ''' <summary>
    ''' Re-lays out the price panels whenever the service rule changes, including while browsing
    ''' rows. It returns early when the combo has no selected value.
    ''' </summary>
    Private Sub n_servprice_servrule_UniId_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles n_servprice_servrule_UniId.SelectedIndexChanged
        'Herhangi bir servis kuralı seçilmemiş ise
        Dim bolEnable As Boolean = True
        If n_servprice_servrule_UniId.SelectedValue Is Nothing Then
            Exit Sub
        End If

        ' The rule row is looked up before the zero check, so a rule row with UniId 0 must exist
        ' in istServiceRule, or this indexing throws.
        Dim I_ROW As ProgramServiceDS.istServiceRuleRow = _
            Me.ProgramServiceDS.istServiceRule.Select( _
            "servrule_UniId = " & n_servprice_servrule_UniId.SelectedValue.ToString)(0)
        ' A value of 0 means no rule is selected, so every price-related panel and group is
        ' hidden.
        If n_servprice_servrule_UniId.SelectedValue = 0 Then
            PricePNL.Visible = False
            SupplyPricePNL.Visible = False
            BrokeragePercentPNL.Visible = False
            BrokeragePNL.Visible = False
            BrokZoneNamePNL.Visible = False
            PricePercentPNL.Visible = False
            StartDaysGB.Visible = False
            TripLengthGB.Visible = False
            AgeLimitGB.Visible = False
        Else
            ' When the age limit group is shown, the panels below it shift down by about 50
            ' pixels. For example, in case 1 PricePNL moves from y=111 to y=160, and each
            ' following panel moves by the same 49.
            AgeLimitGB.Visible = I_ROW("servrule_Age")
            ' Only types 1, 2, 5 and 6 are handled. Any other type updates AgeLimitGB alone and
            ' leaves the other panels as the previous selection left them.
            Select Case I_ROW("servrule_servruletype_UniId")
                Case 1 'Miktarsal Fark
                    If I_ROW("servrule_Age") Then
                        PricePNL.Location = New Point(0, 160)
                        SupplyPricePNL.Location = New Point(0, 259)
                        BrokZoneNamePNL.Location = New Point(0, 315)
                        BrokeragePNL.Location = New Point(0, 353)
                        BrokeragePercentPNL.Location = New Point(0, 377)
                    Else
                        PricePNL.Location = New Point(0, 111)
                        SupplyPricePNL.Location = New Point(0, 210)
                        BrokZoneNamePNL.Location = New Point(0, 266)
                        BrokeragePNL.Location = New Point(0, 304)
                        BrokeragePercentPNL.Location = New Point(0, 328)
                    End If
                    PricePNL.Visible = True
                    SupplyPricePNL.Visible = True
                    BrokeragePercentPNL.Visible = True
                    BrokeragePNL.Visible = True
                    BrokZoneNamePNL.Visible = True
                    PricePercentPNL.Visible = False
                    StartDaysGB.Visible = False
                    TripLengthGB.Visible = False
                    servprice_BrokeragePercentBit.Visible = True
                    ' The price unit combo is moved into whichever price panel is visible, so its
                    ' Location is relative to the new parent.
                    n_servprice_priceunittype_UniId.Parent = PricePNL
                    n_servprice_priceunittype_UniId.Location = New Point(256, 8)
                    n_servprice_priceunittype_UniId.Size = New Size(112, 21)

                Case 2 'Yüzdelik
                    If I_ROW("servrule_Age") Then
                        PricePercentPNL.Location = New Point(0, 160)
                        BrokZoneNamePNL.Location = New Point(0, 188)
                        BrokeragePercentPNL.Location = New Point(0, 225)
                    Else
                        PricePercentPNL.Location = New Point(0, 109)
                        BrokZoneNamePNL.Location = New Point(0, 138)
                        BrokeragePercentPNL.Location = New Point(0, 175)
                    End If
                    PricePNL.Visible = False
                    SupplyPricePNL.Visible = False
                    BrokeragePercentPNL.Visible = True
                    BrokeragePNL.Visible = False
                    BrokZoneNamePNL.Visible = True
                    PricePercentPNL.Visible = True
                    StartDaysGB.Visible = False
                    TripLengthGB.Visible = False
                    servprice_BrokeragePercentBit.Visible = False
                    ' bolEnable stays True in this method, so this follows SaveBTN.Visible. The
                    ' percent brokerage is therefore editable only while an edit is open.
                    n_servprice_BrokeragePercent.Enabled = bolEnable And SaveBTN.Visible
                    n_servprice_priceunittype_UniId.Parent = PricePercentPNL
                    n_servprice_priceunittype_UniId.Location = New Point(256, 7)
                    n_servprice_priceunittype_UniId.Size = New Size(112, 21)

                ' Type 6 uses exactly the same layout as type 2.
                Case 6 'Satış Primi
                    If I_ROW("servrule_Age") Then
                        PricePercentPNL.Location = New Point(0, 160)
                        BrokZoneNamePNL.Location = New Point(0, 188)
                        BrokeragePercentPNL.Location = New Point(0, 225)
                    Else
                        PricePercentPNL.Location = New Point(0, 109)
                        BrokZoneNamePNL.Location = New Point(0, 138)
                        BrokeragePercentPNL.Location = New Point(0, 175)
                    End If
                    PricePNL.Visible = False
                    SupplyPricePNL.Visible = False
                    BrokeragePercentPNL.Visible = True
                    BrokeragePNL.Visible = False
                    BrokZoneNamePNL.Visible = True
                    PricePercentPNL.Visible = True
                    StartDaysGB.Visible = False
                    TripLengthGB.Visible = False
                    servprice_BrokeragePercentBit.Visible = False
                    n_servprice_BrokeragePercent.Enabled = bolEnable And SaveBTN.Visible
                    n_servprice_priceunittype_UniId.Parent = PricePercentPNL
                    n_servprice_priceunittype_UniId.Location = New Point(256, 7)
                    n_servprice_priceunittype_UniId.Size = New Size(112, 21)

                ' Amount-type rules show only the start days and trip length groups. Their inputs
                ' open only while the rule combo is enabled, and then only per the rule's Day and
                ' WeekDays flags.
                Case 5 'Miktarsal
                    PricePNL.Visible = False
                    SupplyPricePNL.Visible = False
                    BrokeragePercentPNL.Visible = False
                    BrokeragePNL.Visible = False
                    BrokZoneNamePNL.Visible = False
                    PricePercentPNL.Visible = False
                    StartDaysGB.Visible = True
                    TripLengthGB.Visible = True
                    If n_servprice_servrule_UniId.Enabled = True Then
                        If I_ROW.servrule_Day = True Then OpenCloseInput(TripLengthGB, True, "INPUT", "CONTROL") Else OpenCloseInput(TripLengthGB, False, "INPUT", "CONTROL")
                        If I_ROW.servrule_WeekDays = True Then OpenCloseInput(StartDaysGB, True, "INPUT", "CONTROL") Else OpenCloseInput(StartDaysGB, False, "INPUT", "CONTROL")
                    End If

            End Select
        End If
    End Sub

    ''' <summary>
    ''' Reverses OpenServPriceInput. It disables every price field that the open method or the rule
    ''' handler may have enabled, and re-enables the service type, realize service and grid.
    ''' </summary>
    Private Sub CloseServPriceInput()
        AddNewBTN.Enabled = True
        ' Modify, Multiple and Delete are usable only when at least one service price row exists.
        If ServicePriceCM.Count > 0 Then
            ModifyBTN.Enabled = True
            MultipleBTN.Enabled = True
            DeleteBTN.Enabled = True
        Else
            ModifyBTN.Enabled = False
            MultipleBTN.Enabled = False
            DeleteBTN.Enabled = False
        End If
        AddNewBTN.Visible = True
        ModifyBTN.Visible = True
        DeleteBTN.Visible = True
        SaveBTN.Visible = False
        CancelBTN.Visible = False
        n_servprice_Brokerage.Enabled = False
        n_servprice_BrokeragePercent.Enabled = False
        ' Restores whatever navigator state the form held before editing.
        CType(MdiParent, MainForm).NavigatorState = FormState
        OpenCloseInput(ServicePrice_TabPage, False, "INPUT", "CONTROL")
        OpenCloseInput(StartDaysGB, False, "INPUT", "CONTROL")
        OpenCloseInput(TripLengthGB, False, "INPUT", "CONTROL")
        n_servprice_PriceGross.Enabled = False
        n_servprice_PriceNet.Enabled = False
        n_servprice_Margin.Enabled = False
        n_servprice_MarginPercent.Enabled = False
        servprice_MarginPercentBit.Enabled = False
        n_servprice_Brokerage.Enabled = False
        n_servprice_BrokeragePercent.Enabled = False
        servprice_BrokeragePercentBit.Enabled = False
        n_servprice_SupplyPriceCurrencyRate.Enabled = False
        n_progserv_ServType_UniId.Enabled = True
        n_progserv_RealizeService_TechId.Enabled = True
        ServicePriceGrid.Enabled = True
        ' The gross price error is cleared only when a price unit type is selected. With a unit of
        ' 0, any gross error stays visible.
        If n_servprice_priceunittype_UniId.SelectedValue <> 0 Then
            ErrorProvider.SetError(n_servprice_PriceGross, "")
        End If

        ' These errors are cleared unconditionally on every close.
        ErrorProvider.SetError(n_servprice_PriceNet, "")
        ErrorProvider.SetError(n_servprice_servrule_UniId, "")
        ErrorProvider.SetError(servprice_DateFrom, "")

    End Sub

#End Region

End Class
