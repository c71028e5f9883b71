' Manages the service and turn steps of a reservation form: it loads the program's offered
' services, adds and deletes turns, checks the booked services against the program's group rules,
' and prepares turn head counts before the transport panel is shown. LoadProgServTable fills
' istProgramService either through a GetService stored procedure or through miteniaComm, and picks
' its two filter codes from whether final bookings exist, the transport-only box and the program's
' turn handling. DeleteTurn and ActivateSearchPanel both end by reloading the services, so the
' service list follows the current turn or the search range. ServiceValidating returns True to
' stop the step and writes the turn span back to the reservation only when every check passes.
' SetHeadCountOnTurns fills TurnTransGroupId, which stays on the form for the transport code that
' runs after it.
Imports CaltaVik.Globals
Partial Public Class daldelorService
    Inherits CaltaVik.DataForm

    ''' <summary>
    ''' One entry per turn, by position in ResTurnView, holding the distinct resdet_transgroup_UniId
    ''' values of that turn's counted bookings as a comma-separated list such as "5,7". It is
    ''' rebuilt by SetHeadCountOnTurns, and an entry stays Nothing when its turn has no such
    ''' bookings.
    ''' </summary>
    Private TurnTransGroupId() As String

    'Szolgáltatások betöltése
    Private Sub ReloadProgServ()
        ' With at least one turn, the services are read for the selected turn's own date range.
        ' Otherwise the search panel's range is used.
        If ResTurnView.Count > 0 Then
            LoadProgServTable(ResTurnCM.Current("resturn_DateFrom"), ResTurnCM.Current("resturn_DateTo"))
        Else
            LoadProgServTable(CDate(search_DateFrom.Value), GetDateTo())
        End If

    End Sub
    'A Program szolgáltatások betöltése
    Private Sub LoadProgServTable(ByVal DateFrom As Date, ByVal DateTo As Date)
        ' The selected service is remembered by servprice_UniId so that the same service can be
        ' selected again after the table is refilled. Zero means there was no selection to
        ' restore.
        Dim SavedID As Integer = 0
        If ProgramServiceView.Count > 0 Then SavedID = ProgServCM.Current.Item("servprice_UniId")
        ReservationDS.istProgramService.Rows.Clear()
        RebindGrids(False) ' Mono: the grids are unbound while the services are read (see RebindGrids)
        'A szűrési feltételeket meghatározzuk
        Dim ServFilterType As Byte
        Dim DateFilterType As Byte

        ' An empty TurnServiceView means the current turn has no final bookings. Example: no final
        ' bookings, turn handling on and two turns gives ServFilterType 1 and DateFilterType 1.
        ' With a single turn it gives 1 and 2. Transport-only gives 2 and 0 without final bookings
        ' and 4 and 0 with them.
        If TurnServiceView.Count = 0 Then
            'Nincs végleges foglalása
            If res_OnlyTransport.Checked Then
                ServFilterType = 2
                DateFilterType = 0
            ElseIf ProgramRow.prog_TurnHandler Then
                'Ha van eltorankénti foglalása
                ServFilterType = 1
                If ResTurnView.Count > 1 Then
                    DateFilterType = 1
                Else
                    DateFilterType = 2
                End If
            Else
                'Ha nincs eltoronkénti foglalása a Programra
                ServFilterType = 1
                DateFilterType = 0
            End If
        Else
            'Van végleges foglalása
            If res_OnlyTransport.Checked Then
                ServFilterType = 4
                DateFilterType = 0
            Else
                ' Both branches set the same codes, so once final bookings exist the turn handling
                ' flag makes no difference here.
                If ProgramRow.prog_TurnHandler Then
                    'Ha van eltórankénti foglalása
                    ServFilterType = 0
                    DateFilterType = 0
                Else
                    'Ha nincs eltoronkénti foglalása a Programra
                    ServFilterType = 0
                    DateFilterType = 0
                End If
            End If
        End If
        ' Without miteniaComm the stored procedure runs directly. Otherwise the remote call gets
        ' the _TO ids instead of prog_UniId.
        If miteniaComm Is Nothing Then
            ' The parameters are built into the SQL text. The dates go through Date2SqlStr, and
            ' the three other values are numbers.
            Me.AddAssistantView("EXEC GetService " & _
            "@DateFrom = " & CaltaVik.Globals.Date2SqlStr(DateFrom) & ", " & _
            "@DateTo = " & CaltaVik.Globals.Date2SqlStr(DateTo) & ", " & _
            "@Program_UniId = " & ProgramRow.prog_UniId.ToString & ", " & _
            "@ServiceFilterType = " & ServFilterType.ToString & ", " & _
            "@DateFilterType = " & DateFilterType.ToString _
            , ReservationDS.istProgramService, "", -1)
        Else
            ' The remote call gets named parameters in a Hashtable and also receives
            ' trag_UniId_TO, which the direct stored procedure call does not send.
            Dim ht As New Hashtable()
            ht.Add("trag_UniId", trag_UniId_TO)
            ht.Add("DateFrom", DateFrom)
            ht.Add("DateTo", DateTo)
            ht.Add("program_UniId", ProgramRow.prog_UniId_TO)
            ht.Add("ServiceFilterType", ServFilterType)
            ht.Add("DateFilterType", DateFilterType)
            Dim ds As DataSet = miteniaComm.GetServices(ht)

            Dim nrow As ReservationDS.istProgramServiceRow
            Dim i As Integer
            Dim j As Integer
            ' Values are copied by the column names of the local table, so every local column must
            ' exist in the returned table. Extra returned columns are ignored.
            ' Mono: the rows are loaded as a Fill loads them, or the views' events reach the grids half-way; they are
            ' accepted before the views hear of them, as a Fill accepts them (the services' new position rejects changes).
            ReservationDS.istProgramService.BeginLoadData()
            For i = 0 To ds.Tables("istProgramService").Rows.Count - 1
                nrow = ReservationDS.istProgramService.NewistProgramServiceRow
                ' If a local column is missing from the returned table, the indexer throws and the
                ' reload stops part way through.
                For j = 0 To ReservationDS.istProgramService.Columns.Count - 1
                    nrow(ReservationDS.istProgramService.Columns(j).ColumnName) = _
                    ds.Tables("istProgramService").Rows(i)(ReservationDS.istProgramService.Columns(j).ColumnName)
                Next
                ReservationDS.istProgramService.Rows.Add(nrow)
            Next
            ' AcceptChanges marks the copied rows as unchanged, so they are not seen as new rows
            ' later.
            ReservationDS.istProgramService.AcceptChanges()
            ReservationDS.istProgramService.EndLoadData()
        End If
        RebindGrids() ' Mono
        ' If the saved service is not in the new list, the loop ends without a match and the
        ' position is left where the rebinding put it.
        If SavedID <> 0 Then
            For i As Short = 0 To ProgramServiceView.Count - 1
                If ProgramServiceView(i)("servprice_UniId") = SavedID Then
                    ProgServCM.Position = i
                    Exit For
                End If
            Next
        End If

    End Sub

    'Egy új turnus sor hozzáadása a dataset-hez
    'Feldolgozza a turnus dátumokat is!!
    Private Sub AddNewTurn(ByVal DateFrom As Date, ByVal DateTo As Date)

        ' Only the calendar date is kept, so a time part on the picked dates cannot affect the day
        ' counts or later date comparisons.
        DateFrom = DateFrom.Date
        DateTo = DateTo.Date

        Dim newRow As ReservationDS.istReservationTurnRow = ReservationDS.istReservationTurn.NewistReservationTurnRow
        newRow.resturn_DateFrom = DateFrom
        newRow.resturn_DateTo = DateTo

        newRow.resturn_SysActive = True
        ' The name numbers turns by their count. With two turns in the view, the new one is called
        ' "3. turnus".
        newRow.resturn_Name = (ResTurnView.Count + 1).ToString & ". turnus"
        newRow.resturn_res_TechId = 0
        ' Copies whatever resturn_UniId the new row received from NewistReservationTurnRow, before
        ' the row is added to the table.
        newRow.resturn_UniId_DataSet = newRow.resturn_UniId
        ReservationDS.istReservationTurn.Rows.Add(newRow)
        SetResTurnDays()

        Dim resrow As System.Data.DataRow

        Dim resresrow As ReservationDS.istReservationPassengerTurnRow
        ' Every existing passenger gets a link row to the new turn, so a turn never starts without
        ' its passengers. Passengers added later are not covered here.
        For Each resrow In ReservationDS.istReservationPassenger.Rows
            'Minden utashoz turnus bejegyzes
            resresrow = ReservationDS.istReservationPassengerTurn.NewistReservationPassengerTurnRow
            resresrow.respassturn_resturn_UniId = newRow.resturn_UniId
            resresrow.respassturn_respass_UniId = resrow("respass_UniId")
            ReservationDS.istReservationPassengerTurn.Rows.Add(resresrow)
        Next
    End Sub


    'Törli a turnust
    Private Sub DeleteTurn()

        Dim detrows() As DataRow
        ' The rows are selected by the current turn's id while ResTurnCM still points at that
        ' turn. RemoveAt comes last because Current changes after it.
        detrows = ReservationDS.istReservationDetail.Select("resdet_resturn_UniId = " + ResTurnCM.Current("resturn_UniId").ToString)
        Dim detcontrows() As DataRow
        Dim detrow As ReservationDS.istReservationDetailRow
        Dim detcontrow As ReservationDS.istReservationDetailContRow
        Dim i As Integer

        ' Content rows are deleted before their detail row, so no content row is left pointing at
        ' a deleted detail.
        For Each detrow In detrows
            detcontrows = ReservationDS.istReservationDetailCont.Select("resdetcont_resdet_UniId = " + detrow("resdet_UniId").ToString)
            For Each detcontrow In detcontrows
                detcontrow.Delete()
            Next
            detrow.Delete()
        Next

        Dim rresrows() As DataRow
        Dim rresrow As DataRow
        rresrows = ReservationDS.istReservationPassengerTurn.Select("respassturn_resturn_UniId = " + ResTurnCM.Current("resturn_UniId").ToString)
        For i = 0 To rresrows.Length - 1
            rresrow = rresrows(i)
            ' Rows that are already marked Deleted are skipped.
            If rresrow.RowState <> DataRowState.Deleted Then rresrow.Delete()
        Next

        ' Only the selected turn is removed. ControlTurnButtons allows deletion only when the last
        ' turn is selected.
        ResTurnCM.RemoveAt(ResTurnCM.Position)

        'A Szolgáltatás képernyo beállítása
        ActivateSearchPanel()
        'Reload service table
        ReloadProgServ()
        'Button enable
        ControlTurnButtons()


    End Sub

    'A keresési feltételek kezelése
    'A panel aktivizálása / deaktivizálása . . .
    Private Sub ActivateSearchPanel()
        ' Once final bookings exist, the period can no longer be changed: the date fields are
        ' emptied and the services are reloaded, which then follows the turn's dates.
        If ReservationDetailView.Count > 0 Then
            'Végleges foglalás esetén a keresési feltételek (Időszak) kikapcsolása
            search_DateFrom.Enabled = False
            search_DateTo.Enabled = False
            search_DateInterval.Enabled = False
            RefreshBTN.Enabled = False
            'Csak közlekedés esetén a Közlekedés menü gombja engedélyezett
            OnlyTransportBTN.Enabled = res_OnlyTransport.Checked
            search_DateFrom.Value = Nothing
            search_DateTo.Value = Nothing
            search_Days.Text = "0"
            ReloadProgServ()
        Else
            search_DateFrom.Enabled = True
            search_DateTo.Enabled = True
            ' Choosing a date interval is allowed only for programs with turn handling that are
            ' not transport-only.
            search_DateInterval.Enabled = ProgramRow.prog_TurnHandler And Not res_OnlyTransport.Checked
            RefreshBTN.Enabled = True

            ' Empty search dates default to the reservation's own date range, and dates already
            ' entered are kept.
            If search_DateFrom.Value Is System.DBNull.Value Then
                search_DateFrom.Value = Reservation.ParentTableCM.Current("res_DateFrom")
            End If
            If search_DateTo.Value Is System.DBNull.Value Then
                search_DateTo.Value = Reservation.ParentTableCM.Current("res_DateTo")
            End If

            'Majd a napok számát
            SetSearchDays()
        End If
        search_DateInterval.SelectedValue = 0
    End Sub

    'A szolgáltatás képernyon a Tovább gombhoz rendelt rutin
    'egyebek mellett a szolgáltatásokhoz kötődő csoportfeltételek teljesülését ellenörzi . . .
    Private Function ServiceValidating() As Boolean
        'Ha eltorankenti foglalasrol van szo akkor a Nevezes menu nem engedi, hogy egy turnus szolgról lemaradjon illetve egy csoport tagja nélkül lépjünk tovább
        If ProgramRow.prog_TurnHandler Or res_OnlyTransport.Checked Then

            ' Each turn must have at least one booked service. A turn without any stops the step
            ' at the first such turn with message 496. TurnServiceView's filter is left on the
            ' last turn checked.
            Dim turnsrvrow As DataRowView
            For Each turnsrvrow In ResTurnView
                TurnServiceView.RowFilter = "resdet_resturn_UniId = " + turnsrvrow("resturn_UniId").ToString
                If TurnServiceView.Count = 0 Then
                    MsgBox(CaltaVik.Globals.GetMessage(496), vbOKOnly + vbExclamation, "Foglalás")
                    Return True
                End If
            Next
        End If

        If CheckProgramServiceGroups() Then
            Return True
        End If

        ' The reservation span runs from the first turn's start to the last turn's end in view
        ' order, so at least one turn is required here. Nothing is written when any check above
        ' fails.
        Reservation.ParentTableCM.Current("res_DateFrom") = ResTurnView(0)("resturn_DateFrom")
        Reservation.ParentTableCM.Current("res_DateTo") = ResTurnView(ResTurnView.Count - 1)("resturn_DateTo")
        Reservation.ParentTableCM.Current("res_OnlyTransport") = res_OnlyTransport.Checked
        Reservation.CountResDays()
        Return False
    End Function

    'Szolgáltatás képernyoról Közlekedés képernyore ugrás kezelése
    Private Sub ShowTransportPanel()
        ' Head counts and TurnTransGroupId are refreshed first, before the transport calls that
        ' follow.
        SetHeadCountOnTurns()
        LoadTransportStage()
        SetMaxHeadCountOnTransStageRows()
        SetHeadCountOnBookedTransStageRows()

        Me.Text = "Közlekedés"
        ServicePNL.Visible = False
        TransportPNL.Visible = True
    End Sub

    Private Sub ControlTurnButtons()
        ' A new turn can be added only from the last turn, once that turn has booked services, for
        ' turn-handled programs that allow more turns and are not transport-only.
        AddNewTurnBTN.Enabled = TurnServiceView.Count > 0 AndAlso ResTurnCM.Position = ResTurnCM.Count - 1 AndAlso ProgramRow.prog_TurnHandler AndAlso ProgramRow.prog_AllowMoreTurn AndAlso Not res_OnlyTransport.Checked
        DeleteTurnBTN.Enabled = ResTurnView.Count > 0 AndAlso ResTurnCM.Position = ResTurnCM.Count - 1
        resturn_UniId.Enabled = ResTurnView.Count > 1
        SetResTurnDays()

    End Sub

    ''' <summary>
    ''' Returns True after showing a message at the first rule broken, and False when all rules
    ''' hold. The group tables are cleared and refilled for each rule, so only the program's active
    ''' services are checked.
    ''' </summary>
    Private Function CheckProgramServiceGroups() As Boolean
        'Le kell ellenőrizni minden egyes szolgáltatásválasztékra, hogy az 
        'előírt csoport feltételek közül legalább egyiket teljesítse
        'Kötelező szolgáltatás foglalását elenőrizzük. Amennyiben 0 rekord kijön,
        'akkor nincs kötelező szolgáltatás!
        Dim srow As DataRowView
        ' A required service passes when at least one detail row refers to it, whatever its turn
        ' or quantity.
        For Each srow In ProgramServiceView
            If srow("progserv_Required") AndAlso Reservation.ReservationDS.istReservationDetail.Select("resdet_progserv_UniId = " + srow("progserv_UniId").ToString).Length = 0 Then
                MsgBox(CaltaVik.Globals.GetMessage(417), vbOKOnly + vbExclamation, "Foglalás")
                Return True
            End If
        Next

        Dim dv As New DataView(Reservation.ReservationDS.istGroup)
        Reservation.ReservationDS.istGroups.Rows.Clear()
        Reservation.ReservationDS.istGroup.Rows.Clear()
        Dim row As DataRow
        Dim csrow As DataRowView
        'A) Kötelező csoportfeltételek
        'A) 1  Csak FIX csoport!!
        '  1 Minden FIX csoportból legalább egy kell!!! Külön kell nézni a subgroup programokat!!!!
        AddAssistantView("SELECT DISTINCT progserv_Group FROM istProgramService WHERE progserv_SysActive = 1 AND progserv_prog_UniId = " & Reservation.ParentTableCM.Current("res_program_UniId").ToString _
        & " AND progserv_Group <> 'X' AND NOT progserv_Group IN (SELECT DISTINCT progserv_SubGroup FROM istProgramService WHERE progserv_SysActive = 1 AND progserv_prog_UniId = " _
        + Reservation.ParentTableCM.Current("res_program_UniId").ToString & " AND progserv_SubGroup <> 'X')", Reservation.ReservationDS.istGroups, "", -1)

        AddAssistantView("SELECT DISTINCT progserv_UniId, progserv_Group FROM istProgramService WHERE progserv_SysActive = 1 AND progserv_prog_UniId = " & Reservation.ParentTableCM.Current("res_program_UniId").ToString _
            & " AND progserv_Group <> 'X' AND NOT progserv_Group IN (SELECT DISTINCT progserv_SubGroup FROM istProgramService WHERE progserv_SysActive = 1 AND progserv_prog_UniId = " _
            + Reservation.ParentTableCM.Current("res_program_UniId").ToString & " AND progserv_SubGroup <> 'X')", ReservationDS.istGroup, "", -1)

        ' Each fixed group needs at least one booked service. The loop exits at the first hit.
        ' Reaching the last index without a hit shows message 417. A group with no rows in dv has
        ' no iterations and passes.
        For Each row In Reservation.ReservationDS.istGroups.Rows
            dv.RowFilter = "progserv_Group = '" + row("progserv_Group") + "'"
            Dim i As Integer
            For i = 0 To dv.Count - 1
                If Reservation.ReservationDS.istReservationDetail.Select("resdet_progserv_UniId = " + dv(i)("progserv_UniId").ToString).Length > 0 Then Exit For
                If i = dv.Count - 1 Then
                    MsgBox(CaltaVik.Globals.GetMessage(417), vbOKOnly + vbExclamation, "Foglalás")
                    Return True
                End If
            Next
        Next

        'A) 2
        '  2 Minden NonGroupból legfölljebb egy-egy kell!!! Külön kell nézni a subgroup programokat!!!!
        Reservation.ReservationDS.istGroups.Rows.Clear()
        Reservation.ReservationDS.istGroup.Rows.Clear()

        Dim blnNOEBefordult As Boolean = False
        AddAssistantView("SELECT DISTINCT progserv_NonGroup FROM istProgramService WHERE progserv_SysActive = 1 AND progserv_prog_UniId = " & Reservation.ParentTableCM.Current("res_program_UniId").ToString _
        & " AND progserv_NonGroup <> '0'", Reservation.ReservationDS.istGroups, "", -1)
        AddAssistantView("SELECT DISTINCT progserv_UniId, progserv_NonGroup FROM istProgramService WHERE progserv_SysActive = 1 AND progserv_prog_UniId = " & _
        Reservation.ParentTableCM.Current("res_program_UniId").ToString & " AND progserv_NonGroup <> '0'", ReservationDS.istGroup, "", -1)

        ' Within each non-zero NonGroup code, at most one service may be booked. Example: services
        ' 10 and 11 share NonGroup '2', and booking both shows message 418 when the second one is
        ' found.
        For Each row In Reservation.ReservationDS.istGroups.Rows
            dv.RowFilter = "progserv_NonGroup = '" + row("progserv_NonGroup") + "'"
            blnNOEBefordult = False
            For Each csrow In dv
                If Reservation.ReservationDS.istReservationDetail.Select("resdet_progserv_UniId = " + csrow("progserv_UniId").ToString).Length > 0 Then
                    If blnNOEBefordult Then
                        MsgBox(CaltaVik.Globals.GetMessage(418), vbOKOnly + vbExclamation, "Foglalás")
                        Return True
                    Else
                        blnNOEBefordult = True
                    End If
                End If
            Next
        Next

        '  3          p   C, Ha van C, akkor nem kell P!!!! Itt is Külön kell nézni a subgroup progamokat!!!!!
        '          err v D, Ha D és C is van, akkor nem kell ez sem.
        Reservation.ReservationDS.istGroups.Rows.Clear()
        Reservation.ReservationDS.istGroup.Rows.Clear()
        AddAssistantView("SELECT DISTINCT progserv_SubGroup FROM istProgramService WHERE progserv_SysActive = 1 AND progserv_prog_UniId = " & Reservation.ParentTableCM.Current("res_program_UniId").ToString _
                & " AND progserv_SubGroup <> 'X'", Reservation.ReservationDS.istGroups, "", -1)
        AddAssistantView("SELECT DISTINCT progserv_UniId, progserv_Group, progserv_SubGroup FROM istProgramService WHERE progserv_SysActive = 1 AND progserv_prog_UniId = " & _
         Reservation.ParentTableCM.Current("res_program_UniId").ToString & " AND progserv_Group <> 'X'", ReservationDS.istGroup, "", -1)

        Dim i2 As Integer
        ' If any service of a subgroup is booked, the group whose code equals that subgroup code
        ' must also have a booked service, or message 419 is shown. Example: a booked service in
        ' subgroup 'C' requires a booked service in group 'C'.
        For Each row In Reservation.ReservationDS.istGroups.Rows
            dv.RowFilter = "progserv_SubGroup = '" + row("progserv_SubGroup") + "'"
            For Each csrow In dv
                If Reservation.ReservationDS.istReservationDetail.Select("resdet_progserv_UniId = " + csrow("progserv_UniId").ToString).Length > 0 Then
                    dv.RowFilter = "progserv_Group = '" + row("progserv_SubGroup") + "'"
                    For i2 = 0 To dv.Count - 1
                        If Reservation.ReservationDS.istReservationDetail.Select("resdet_progserv_UniId = " + dv(i2)("progserv_UniId").ToString).Length > 0 Then Exit For
                        If i2 = dv.Count - 1 Then
                            MsgBox(CaltaVik.Globals.GetMessage(419), vbOKOnly + vbExclamation, "Foglalás")
                            Return True
                        End If
                    Next
                    ' Only the first booked service of the subgroup triggers the check, so each
                    ' subgroup is checked at most once.
                    Exit For
                End If
            Next
        Next

        Return False
    End Function

    'Az egyes turnusok férőhelyigényének meghatározása
    Private Sub SetHeadCountOnTurns()
        Dim Headcount As Short = 0
        TurnTransGroupId = Nothing
        Dim i As Short
        For i = 0 To ResTurnView.Count - 1
            ' Only bookings with a transport group and a program service count, per turn.
            TurnServiceView.RowFilter = "resdet_transgroup_UniId > 0 AND resdet_progserv_UniId <> 0 AND resdet_resturn_UniId = " + ResTurnView(i)("resturn_UniId").ToString
            Headcount = 0
            Dim drv As DataRowView
            For Each drv In TurnServiceView
                ' Bookings with servrule_Other and a servrule_UniId above 1 add neither persons
                ' nor transport groups.
                If Not (CType(drv.Row, ReservationDS.istReservationDetailRow).servrule_Other And (drv("servrule_UniId") > 1)) Then
                    ' ReDim Preserve grows the array up to this turn's index. Earlier turns
                    ' without bookings keep Nothing, for example a first turn with none and a
                    ' second with group 5 gives {Nothing, ",5,"}.
                    If TurnTransGroupId Is Nothing OrElse TurnTransGroupId.Length < i + 1 Then
                        ReDim Preserve TurnTransGroupId(i)
                        TurnTransGroupId(i) = "," + drv("resdet_transgroup_UniId").ToString + ","
                    Else
                        ' The leading and trailing commas make the IndexOf test match whole ids
                        ' only, so id 5 is not found inside ",15,". Duplicate ids are added once.
                        If TurnTransGroupId(i).IndexOf("," + drv("resdet_transgroup_UniId").ToString + ",") = -1 Then
                            TurnTransGroupId(i) += drv("resdet_transgroup_UniId").ToString + ","
                        End If
                    End If
                    Headcount += drv("resdet_Person")
                End If
            Next

            ' The head count is written only when it differs, which avoids needless row changes.
            If ResTurnView(i)("resturn_HeadCount") <> Headcount Then
                ResTurnView(i)("resturn_HeadCount") = Headcount
            End If


        Next
        If Not TurnTransGroupId Is Nothing Then
            For l As Short = 0 To TurnTransGroupId.Length - 1
                If Not TurnTransGroupId(l) Is Nothing Then
                    ' The outer commas are stripped. Example: ",5,7," becomes "5,7".
                    TurnTransGroupId(l) = TurnTransGroupId(l).Substring(1, TurnTransGroupId(l).Length - 2)
                End If

            Next
        End If

    End Sub

End Class
