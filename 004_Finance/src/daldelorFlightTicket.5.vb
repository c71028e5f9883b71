' Backs a flight-ticket edit form. It derives the discount from a percentage and keeps a running
' total of the price and fee fields. It also edits each ticket's segment and tax lines in place,
' rolls them back up into the parent row as a route string, a segment count and a tax sum, and
' reloads the ticket list when the filter checkboxes change. OpenInput* pushes the main window's
' navigator state onto FormStateStack and CloseInput* pops it, so each open must be matched by
' exactly one close. NewLine is shared by both sublists and is valid only between an Add and the
' Save or Cancel that follows it.
Imports CaltaVik
Imports CaltaVik.Enums
Imports C1.Win.C1Input

Partial Public Class daldelorFlightTicket
    Inherits DataForm

    ''' <summary>
    ''' Writes the derived discount both to the bound row and to the discount box. Nothing happens
    ''' while FormState is 0, while the price is DBNull, or while the percentage is outside 0 to
    ''' 100. A C1 ValidationException from reading half-typed input is swallowed, so the previous
    ''' discount stays.
    ''' </summary>
    Private Sub n_ft_DiscountPercent_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles n_ft_DiscountPercent.TextChanged
        Try
            If Not (FormState = 0) AndAlso (Not IsDBNull(n_ft_Price.Value) And n_ft_DiscountPercent.Value >= 0 And n_ft_DiscountPercent.Value <= 100) Then
                Dim Value As Integer
                ' Assigning to an Integer rounds the result, so a price of 999 at 15 percent gives
                ' 149.85, stored as 150.
                Value = (n_ft_Price.Value * n_ft_DiscountPercent.Value) / 100
                ParentTableCM.Current("ft_Discount") = Value
                n_ft_Discount.Value = Value
            End If
        Catch ex As C1.Win.C1Input.ValidationException
        End Try
    End Sub

    ''' <summary>
    ''' This handler and the ones below it, including the two for the extra price and handling fee,
    ''' all feed the same total, so any change recomputes TogetherTB from every field.
    ''' </summary>
    Private Sub n_ft_Discount2_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles n_ft_Discount2.ValueChanged
        UpdateCountedFields()
    End Sub

    Private Sub n_ft_Price_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles n_ft_Price.ValueChanged
        UpdateCountedFields()
    End Sub

    Private Sub n_ft_RegistrationFee_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles n_ft_RegistrationFee.ValueChanged
        UpdateCountedFields()
    End Sub

    Private Sub n_ft_TAX_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles n_ft_TAX.ValueChanged
        UpdateCountedFields()
    End Sub

    Private Sub n_ft_TAXExtra_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles n_ft_TAXExtra.ValueChanged
        UpdateCountedFields()
    End Sub

    Private Sub FlightTicketGrid_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub AddNewBTN_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AddNewBTN.Click
        ' The input is opened before AddNewLine because OpenInputSegments clears NewLine; in the
        ' other order the new row would be forgotten and Cancel could not remove it.
        OpenInputSegments()
        'Sorszám növelése
        Dim cnt As Integer = 0
        ' This is read before AddNew, so the new segment gets the last row's number plus one; for
        ' example, 3 becomes 4. The number comes from the last row of the current ticket's view.
        If FlightTicketSegmentsView.Count > 0 Then cnt = FlightTicketSegmentsView(FlightTicketSegmentsView.Count - 1)("ftseg_NoOfSegment")
        AddNewLine(SegmentsGrid, FlightTicketSegmentsCM)
        'Indulás/érkezés alapértelmezetten BUD reptér
        Dim row() As DataRow = FlightTicketDS1.istAirport.Select("airport_Code='BUD'")
        ' If no airport has that code, the new segment keeps the airport IDs it was created with.
        If row.Length > 0 Then
            Dim airportID As Integer = row(0).Item("airport_UniId")
            If Not (IsNothing(airportID)) Then
                FlightTicketSegmentsCM.Current.Item("ftseg_departureairport_UniId") = airportID
                FlightTicketSegmentsCM.Current.Item("ftseg_arrivalairport_UniId") = airportID
            End If
        End If
        FlightTicketSegmentsCM.Current.Item("ftseg_NoOfSegment") = cnt + 1
        ' Refreshing makes the bound controls show the defaulted airports and number before the
        ' user starts typing.
        FlightTicketSegmentsCM.Refresh()
        ftseg_DepartureCode.Focus()
    End Sub

    Private Sub ModifyBTN_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ModifyBTN.Click
        OpenInputSegments()
        ftseg_DepartureCode.Focus()
    End Sub

    Private Sub DeleteBTN_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DeleteBTN.Click
        ' DefaultButton2 makes No the default answer, so pressing Enter does not delete.
        If MsgBox(Globals.GetMessage(342), MsgBoxStyle.YesNo Or MsgBoxStyle.Question Or MsgBoxStyle.DefaultButton2, Me.Text) = MsgBoxResult.Yes Then
            FlightTicketSegmentsCM.RemoveAt(FlightTicketSegmentsCM.Position)
            If FlightTicketSegmentsCM.Count = 0 Then
                ModifyBTN.Enabled = False
                DeleteBTN.Enabled = False
            End If
            ' The route, segment count and first-segment data are rebuilt from the segments that
            ' remain.
            RecalculateRoute()
        End If
    End Sub

    Private Sub SaveBTN_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SaveBTN.Click
        ' Every check runs, even after one fails, so all missing fields get their error marks in
        ' one pass.
        Dim fError As Boolean = False
        'Kötelező kitöltött mező ellenőrzés
        If FlightTicketSegmentsCM.Current.Item("ftseg_departureairport_UniId") = 0 Then
            ErrorProvider.SetError(ftseg_DepartureCode, Globals.GetMessage(344))
            fError = True
        End If
        If FlightTicketSegmentsCM.Current.Item("ftseg_arrivalairport_UniId") = 0 Then
            ErrorProvider.SetError(ftseg_ArrivalCode, Globals.GetMessage(344))
            fError = True
        End If
        If FlightTicketSegmentsCM.Current.Item("ftseg_AirlineQUALARA").ToString = "" Then
            ErrorProvider.SetError(ftseg_AirlineQUALARA, Globals.GetMessage(344))
            fError = True
        End If
        If IsDBNull(FlightTicketSegmentsCM.Current.Item("ftseg_DepartureDate")) Then
            ErrorProvider.SetError(ftseg_DepartureDate, Globals.GetMessage(344))
            fError = True
        End If
        If FlightTicketSegmentsCM.Current.Item("ftseg_Class") = "" Then
            ErrorProvider.SetError(ftseg_Class, Globals.GetMessage(344))
            fError = True
        End If
        ' The airport codes are copied into the row because RecalculateRoute builds the route from
        ' these code columns, not from the IDs. Indexing (0) assumes that each saved ID exists in
        ' istAirport.
        If Not fError Then
            'Reptérkódok visszaírása
            FlightTicketSegmentsCM.Current.Item("departureairport_Code") = FlightTicketDS1.istAirport.Select("airport_UniId=" & FlightTicketSegmentsCM.Current.Item("ftseg_departureairport_UniId").ToString)(0).Item("airport_Code")
            FlightTicketSegmentsCM.Current.Item("arrivalairport_Code") = FlightTicketDS1.istAirport.Select("airport_UniId=" & FlightTicketSegmentsCM.Current.Item("ftseg_arrivalairport_UniId").ToString)(0).Item("airport_Code")
            ' The edit is committed before the route is recalculated so that the view, and
            ' therefore the route, includes the row just saved.
            FlightTicketSegmentsCM.EndCurrentEdit()
            CloseInputSegments()
            RecalculateRoute()
            ClearErrors(False, True, False)
        End If
    End Sub

    Private Sub CancelBTN_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CancelBTN.Click
        ' Modify leaves NewLine as Nothing, so cancelling a change only reverts it and never
        ' deletes an existing row.
        FlightTicketSegmentsCM.CancelCurrentEdit()
        If Not IsNothing(NewLine) AndAlso NewLine.RowState = DataRowState.Added Then NewLine.Delete()
        CloseInputSegments()
        ClearErrors(False, True, False)
    End Sub

    Private Sub AddNewTaxBTN_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AddNewTaxBTN.Click
        OpenInputTax()
        ' As with segments, the input is opened first so that NewLine survives and Cancel can drop
        ' the new tax line.
        AddNewLine(TaxGrid, FlightTicketTaxCM)
        fttax_Type.Focus()
    End Sub

    Private Sub ModifyTaxBTN_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ModifyTaxBTN.Click
        OpenInputTax()
        fttax_Type.Focus()
    End Sub

    Private Sub DeleteTaxBTN_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DeleteTaxBTN.Click
        ' The tax total is recalculated only after the deletion is confirmed; if the user answers
        ' No, both the list and ft_TAX stay unchanged.
        If MsgBox(Globals.GetMessage(345), MsgBoxStyle.YesNo Or MsgBoxStyle.Question Or MsgBoxStyle.DefaultButton2, Me.Text) = MsgBoxResult.Yes Then
            FlightTicketTaxCM.RemoveAt(FlightTicketTaxCM.Position)
            If FlightTicketTaxCM.Count = 0 Then
                ModifyTaxBTN.Enabled = False
                DeleteTaxBTN.Enabled = False
            End If
            RecalculateTaxes()
        End If
    End Sub

    Private Sub SaveTaxBTN_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SaveTaxBTN.Click
        Dim fError As Boolean = False
        'Kötelező kitöltött mező ellenőrzés
        If FlightTicketTaxCM.Current.Item("fttax_Type") = "" Then
            ErrorProvider.SetError(fttax_Type, Globals.GetMessage(344))
            fError = True
        End If
        ' A zero amount is treated as missing, so a tax line must carry a non-zero amount to be
        ' saved.
        If FlightTicketTaxCM.Current.Item("fttax_Amount") = 0 Then
            ErrorProvider.SetError(fttax_Amount, Globals.GetMessage(344))
            fError = True
        End If
        If Not fError Then
            FlightTicketTaxCM.EndCurrentEdit()
            CloseInputTax()
            ' ft_TAX is re-summed after the edit is committed, so it includes the saved amount.
            RecalculateTaxes()
            ClearErrors(False, False, True)
        End If
    End Sub

    Private Sub CancelTaxBTN_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CancelTaxBTN.Click
        FlightTicketTaxCM.CancelCurrentEdit()
        ' The tax input shares NewLine with the segment input. This works because only one input
        ' area can be opened at a time through these buttons.
        If Not IsNothing(NewLine) AndAlso NewLine.RowState = DataRowState.Added Then NewLine.Delete()
        CloseInputTax()
        ClearErrors(False, False, True)
    End Sub

    Private Sub InvoicedTooCB_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles InvoicedTooCB.CheckedChanged
        ' The flag keeps these handlers from reloading while it is false.
        If _EventHandlingActive Then
            FlightTicketGrid.SuspendLayout()
            UpdateFilterSQL()
            ' The table is cleared before Fill, so tickets excluded by the new filter do not stay
            ' in the grid.
            FlightTicketDS1.istFlightTicket.Rows.Clear()
            FlightTicketDA.Fill(FlightTicketDS1.istFlightTicket)
            ParentTableCM.ResumeBinding()
            FlightTicketGrid.ResumeLayout()
            SetAdditionalCommandButtons()
            ' After a reload no parent row counts as selected for navigation, so the main window's
            ' navigator is reset.
            CType(Me.MdiParent, MainForm).NavigatorState = NavigatorStates.NoParentData
        End If
    End Sub

    Private Sub InactiveTooCB_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles InactiveTooCB.CheckedChanged
        ' Identical to the invoiced-filter handler; only the checkbox that triggers it differs.
        If _EventHandlingActive Then
            FlightTicketGrid.SuspendLayout()
            UpdateFilterSQL()
            FlightTicketDS1.istFlightTicket.Rows.Clear()
            FlightTicketDA.Fill(FlightTicketDS1.istFlightTicket)
            ParentTableCM.ResumeBinding()
            FlightTicketGrid.ResumeLayout()
            SetAdditionalCommandButtons()
            CType(Me.MdiParent, MainForm).NavigatorState = NavigatorStates.NoParentData
        End If
    End Sub

    Private Sub ft_PriceExtra_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ft_PriceExtra.ValueChanged
        UpdateCountedFields()
    End Sub

    Private Sub ft_HandlingFee_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ft_HandlingFee.ValueChanged
        UpdateCountedFields()
    End Sub

#Region "Egyéb rutinok"

    ''' <summary>
    ''' Each combo shows an item's Name and stores its Value. The second list is a new ArrayList, so
    ''' the two combos do not share one list.
    ''' </summary>
    Private Sub InitializeManualCombos()
        Dim clist As New ArrayList

        'Tipus
        clist.Add(New ComboBoxItem("Felnőtt", "A"))
        clist.Add(New ComboBoxItem("Gyerek", "C"))
        clist.Add(New ComboBoxItem("Infant", "I"))
        c_ft_PassangerType.DataSource = clist
        c_ft_PassangerType.DisplayMember = "Name"
        c_ft_PassangerType.ValueMember = "Value"

        clist = New ArrayList
        'Tipus
        clist.Add(New ComboBoxItem("Normál", "N"))
        clist.Add(New ComboBoxItem("Visszatérített", "R"))
        clist.Add(New ComboBoxItem("Csere", "C"))
        clist.Add(New ComboBoxItem("Lerontott", "V"))
        clist.Add(New ComboBoxItem("Hibás", "S"))
        clist.Add(New ComboBoxItem("MPD", "M"))
        c_ft_Type.DataSource = clist
        c_ft_Type.DisplayMember = "Name"
        c_ft_Type.ValueMember = "Value"
    End Sub

    'Adók újraszámítása
    Private Sub RecalculateTaxes()
        ' The sum restarts at 0, so a ticket with no tax lines ends with ft_TAX = 0. Amounts of 30
        ' and 12.5 give 42.5.
        ParentTableCM.Current("ft_TAX") = 0
        Dim row As DataRowView
        For Each row In FlightTicketTaxView
            ParentTableCM.Current("ft_TAX") += row("fttax_Amount")
        Next
        ParentTableCM.Refresh()
    End Sub

    'Útvonal újraszámítása
    Private Sub RecalculateRoute()
        ' The segment count is written even when it is 0, so deleting the last segment resets it.
        ParentTableCM.Current("ft_Segments") = FlightTicketSegmentsView.Count
        If FlightTicketSegmentsView.Count > 0 Then
            Dim tmpStr As String = ""
            Dim cnt As Integer = 0, temp As Integer
            Dim teljesrow, row As DataRowView
            For Each row In FlightTicketSegmentsView
                If cnt = 0 Then
                    'Az első szegmensnél adja hozzá az indítási dátumot, ill. légitársaságot
                    ParentTableCM.Current("ft_DepartureDate") = row("ftseg_DepartureDate")
                    If ParentTableCM.Current("ft_airlines_UniId") = 0 Then
                        ' The airline comes from the first segment only while none is set, so an
                        ' airline already set is kept. Indexing (0) throws when no airline has
                        ' this QUALARA code.
                        temp = FlightTicketDS1.istAirline.Select("airline_QUALARACode='" + row("ftseg_AirlineQUALARA") + "'")(0)("airline_UniId")
                        ParentTableCM.Current("ft_airlines_UniId") = temp
                    End If
                End If
                'Kivéve az utolsó szegmens, mindenhol utoljára hozzáírja az indulási reptér kódját, az útvonal végére az utolsó landolási reptér kódja kerül
                'Az átszállási pontoknál a szegmensek indulási/érkezési reptér kódjait hasonlítja össze.
                'Ha eltérnek, átszálláskor kell kiírni az előző érkezési reptér kódját, ez esetben írja hozzá a ',' karaktert.
                'A -> karaktert minden régtérkód után hozzáírja.
                If cnt > 0 AndAlso teljesrow("arrivalairport_Code") <> row("departureairport_Code") Then tmpStr += teljesrow("arrivalairport_Code") + ","
                tmpStr += row("departureairport_Code") + "->"
                ' teljesrow keeps the previous segment so that the next pass can compare its
                ' arrival code.
                teljesrow = row
                cnt = cnt + 1
            Next
            ' After the loop, row still refers to the last segment, so its arrival code ends the
            ' route.
            tmpStr += row("arrivalairport_Code")
            ParentTableCM.Current("ft_Route") = tmpStr
        Else
            'Egyébként törli
            ParentTableCM.Current("ft_Route") = ""
        End If
        ' The boxes show the new route (the save takes what they show).
        ParentTableCM.Refresh()
    End Sub

    ''' <summary>
    ''' Builds TogetherTB from the box values, reading DBNull as zero. The total adds the price,
    ''' taxes, registration fee and handling fee and subtracts the second discount.
    ''' </summary>
    Private Sub UpdateCountedFields()
        ' Mono workaround: Mono pushes the bound values while SetParentDataSource first sorts the
        ' list, before ParentTableCM is made; the total then waits for the list.
        If IsNothing(ParentTableCM) Then Exit Sub
        ' Position is -1 when the ticket list is empty, which gives a total of 0.
        If ParentTableCM.Position > -1 Then
            'Összesítő mezők feltöltése
            If ParentTableCM.Current("ft_curr_UniId") = 1 Then
                TogetherTB.Value = Globals.DBNull2Zero(n_ft_Price.Value)
                TogetherTB.Value += Globals.DBNull2Zero(ft_PriceExtra.Value)
            Else
                TogetherTB.Value = Globals.DBNull2Zero(n_ft_PriceHUF.Value)
            End If
            TogetherTB.Value += Globals.DBNull2Zero(n_ft_TAX.Value)
            TogetherTB.Value += Globals.DBNull2Zero(n_ft_TAXExtra.Value)
            TogetherTB.Value += Globals.DBNull2Zero(n_ft_RegistrationFee.Value)
            TogetherTB.Value -= Globals.DBNull2Zero(n_ft_Discount2.Value)
            TogetherTB.Value += Globals.DBNull2Zero(ft_HandlingFee.Value)
        Else
            TogetherTB.Value = 0
        End If
    End Sub

    ''' <summary>
    ''' A new line of a list. Mono: the read-only grid, moved to the first line as it comes to the empty list, fails before
    ''' it has the line and keeps to it (a click chose no line: Módosítás changed the last one added); it is unbound while the
    ''' first line is typed (bound again as the input closes, the line saved or dropped).
    ''' </summary>
    Private Overloads Sub AddNewLine(ByVal Grid As DataGrid, ByVal CM As CurrencyManager)
        ' Unbinding happens only for an empty list; CloseInput* rebinds the grid once its
        ' DataSource is Nothing.
        If CM.Count = 0 Then Grid.DataSource = Nothing
        CM.AddNew()
        ' CM.Current is the DataRowView that AddNew just created, so NewLine refers to the new row
        ' that Cancel checks.
        NewLine = CM.Current.Row
    End Sub

    ''' <summary>
    ''' The line that Hozzáadás added, which its Mégse removes (Mono: the grid bound to a list with lines ended the new line's
    ''' edit as it came, and CancelCurrentEdit kept it); none while a line is modified.
    ''' </summary>
    Private NewLine As DataRow

    Private Sub OpenInputTax()
        ' The line is cleared here so that Modify, which never calls AddNewLine, leaves nothing
        ' for Cancel to delete.
        NewLine = Nothing
        AddNewTaxBTN.Visible = False
        ModifyTaxBTN.Visible = False
        DeleteTaxBTN.Visible = False
        SaveTaxBTN.Visible = True
        CancelTaxBTN.Visible = True
        ' The state is pushed so that CloseInputTax can restore it. An unmatched open would leave
        ' an extra entry on the stack.
        FormStateStack.Push(CType(Me.MdiParent, MainForm).NavigatorState)
        CType(Me.MdiParent, MainForm).NavigatorState = NavigatorStates.InputSegOpen
        Globals.OpenCloseInput(TaxTabPage, True, "INPUT", "CONTROL")
        TaxGrid.ResetBindings()
    End Sub

    Private Sub CloseInputTax()
        AddNewTaxBTN.Enabled = True
        ' Modify and Delete are enabled only when a line exists, because both act on the current
        ' position.
        If FlightTicketTaxCM.Count > 0 Then
            ModifyTaxBTN.Enabled = True
            DeleteTaxBTN.Enabled = True
        Else
            ModifyTaxBTN.Enabled = False
            DeleteTaxBTN.Enabled = False
        End If
        AddNewTaxBTN.Visible = True
        ModifyTaxBTN.Visible = True
        DeleteTaxBTN.Visible = True
        SaveTaxBTN.Visible = False
        CancelTaxBTN.Visible = False
        ' This pops the state that OpenInputTax pushed, so it must not run without a preceding
        ' open.
        CType(Me.MdiParent, MainForm).NavigatorState = FormStateStack.Pop
        Globals.OpenCloseInput(TaxTabPage, False, "INPUT", "CONTROL")
        ' This rebinds the grid that AddNewLine unbound for the first line of an empty list.
        If IsNothing(TaxGrid.DataSource) Then TaxGrid.DataSource = FlightTicketTaxView
        TaxGrid.Refresh()
    End Sub

    Private Sub OpenInputSegments()
        ' Same role as in OpenInputTax: Modify must leave no new line for Cancel to remove.
        NewLine = Nothing
        AddNewBTN.Visible = False
        ModifyBTN.Visible = False
        DeleteBTN.Visible = False
        SaveBTN.Visible = True
        CancelBTN.Visible = True
        ' The segment input shares FormStateStack with the tax input, so each open must be closed
        ' before another is opened.
        FormStateStack.Push(CType(Me.MdiParent, MainForm).NavigatorState)
        CType(Me.MdiParent, MainForm).NavigatorState = NavigatorStates.InputSegOpen
        Globals.OpenCloseInput(SegmentsTabPage, True, "INPUT", "CONTROL")
        SegmentsGrid.ResetBindings()
    End Sub

    Private Sub CloseInputSegments()
        AddNewBTN.Enabled = True
        If FlightTicketSegmentsCM.Count > 0 Then
            ModifyBTN.Enabled = True
            DeleteBTN.Enabled = True
        Else
            ModifyBTN.Enabled = False
            DeleteBTN.Enabled = False
        End If
        AddNewBTN.Visible = True
        ModifyBTN.Visible = True
        DeleteBTN.Visible = True
        SaveBTN.Visible = False
        CancelBTN.Visible = False
        CType(Me.MdiParent, MainForm).NavigatorState = FormStateStack.Pop
        Globals.OpenCloseInput(SegmentsTabPage, False, "INPUT", "CONTROL")
        ' This restores the binding that AddNewLine dropped when the segment list was empty.
        If IsNothing(SegmentsGrid.DataSource) Then SegmentsGrid.DataSource = FlightTicketSegmentsView
        SegmentsGrid.Refresh()
    End Sub

    Private Sub SetAdditionalCommandButtons()
        ' Void and Refund are enabled only when tickets exist, no edit is in progress, and the
        ' current ticket is active with type "N".
        If ParentTableCM.Count > 0 And FormState = FormStates.None Then
            VoidButton.Enabled = ParentTableCM.Current("ft_SysActive") And (ParentTableCM.Current("ft_Type") = "N"c)
            RefundButton.Enabled = ParentTableCM.Current("ft_SysActive") And (ParentTableCM.Current("ft_Type") = "N"c)
        Else
            VoidButton.Enabled = False
            RefundButton.Enabled = False
        End If
    End Sub
#End Region

End Class
