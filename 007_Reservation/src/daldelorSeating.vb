''' <summary>
''' Gives one reservation's passengers seats on a bus and shows the seat plan as text grids for the
''' lower and upper deck. At initialization the form checks how the reservation's seats are tied:
''' first to a headcount contingent, and only if none is found, to transport contingents. The result
''' goes into seatType, which every property and branch below reads. The form then loads bus types,
''' seat maps and existing istSeat rows into SeatingDS. Redrawing always runs in this order:
''' CreateBusMap sizes the grid tables, FillBusSeat writes seat labels and ids, PutPassengersOnSeats
''' appends occupant text, and SelectBusmap_Name/SelectUpperBusmap_Name bring the seat lists into
''' line. Choosing a seat edits istSeat in memory only; Save writes istSeat inside the caller's
''' transaction, and Cancel rolls those edits back.
''' </summary>
Public Class daldelorSeating
    Inherits CaltaVik.DataForm

    Private res_TechId As Integer
    Private resdet_UniId As Integer
    ''' <summary>
    ''' Set once in daldelorSeating__InitializeDataForm. It stays none when neither contingent query
    ''' returns rows, and then no grid tables are created at all.
    ''' </summary>
    Private seatType As TSeatType
    ''' <summary>
    ''' The dates and the program name are copied into the single in-memory reservation and program
    ''' rows that FillReservation and FillProgram build; they are not read from the database.
    ''' </summary>
    Private res_DateFrom As DateTime
    Private res_DateTo As DateTime
    Private prog_Name As String

    Private bustypeCM As CurrencyManager
    Private translineCM As CurrencyManager
    ''' <summary>
    ''' Holds the upper-deck tab page while it is detached from tbBusSeat, so that it can be added
    ''' back when a bus type with an upper deck is chosen.
    ''' </summary>
    Private tpBusSeatUpper As TabPage
    ''' <summary>
    ''' Re-entrancy guard for SetPassengersSeat. That method sets SelectedValue on the seat lists,
    ''' which raises their SelectedValueChanged handlers and would call SetPassengersSeat again.
    ''' While the flag is True, those nested calls do nothing.
    ''' </summary>
    Private isBusmapSelected As Boolean

    ''' <summary>
    ''' none means no seat contingent was found. headcount seats are keyed by a headcount
    ''' contingent. transport seats are keyed by transport contingent plus stage.
    ''' </summary>
    Private Enum TSeatType
        none
        headcount
        transport
    End Enum

    ''' <summary>
    ''' Active passengers of the reservation. They fill istReservationPassenger, which feeds the
    ''' passenger list and the name lookup used by the transport branch of PutPassengersOnSeats.
    ''' </summary>
    Const SqlReservationPassenger As String = _
        "SELECT respass_UniId, respass_Name " & _
        "FROM istReservationPassenger " & _
        "WHERE respass_SysActive=1 " & _
        "AND respass_res_TechId=@res_TechId"

    ''' <summary>
    ''' Run first. Any returned row puts the form in headcount mode, and then the transport query
    ''' below is never run. Only contingents with headcont_bustype_UniId above 0 count.
    ''' </summary>
    Const SqlReservationDetailContByHeadcount As String = _
        "SELECT DISTINCT resdetcont_UniId, resdetcont_headcont_UniId, resdetcont_transcont_UniId, resdetcont_transstage_UniId " & _
        "FROM istReservationDetailCont, istReservationDetail, istHeadcount, istHeadCountCont " & _
        "WHERE resdetcont_SysActive=1 " & _
        "AND resdetcont_resdet_UniId=resdet_UniId " & _
        "AND resdet_res_TechId=@res_TechId " & _
        "AND resdetcont_headcont_UniId=headcont_UniId " & _
        "AND headcont_headcount_UniId=headcount_UniId " & _
        "AND headcont_bustype_UniId>0 "

    ''' <summary>
    ''' Run only when the headcount query returned nothing. It returns the same columns, so both
    ''' queries fill istReservationDetailCont and the UniId properties read it the same way.
    ''' </summary>
    Const SqlReservationDetailContByTransport As String = _
        "SELECT DISTINCT resdetcont_UniId, resdetcont_headcont_UniId, resdetcont_transcont_UniId, resdetcont_transstage_UniId " & _
        "FROM istReservationDetailCont, istReservationDetail, istTransportCont, istBusType " & _
        "WHERE resdetcont_SysActive=1 " & _
        "AND resdetcont_resdet_UniId=resdet_UniId " & _
        "AND resdet_res_TechId=@res_TechId " & _
        "AND resdetcont_transcont_UniId=transcont_UniId " & _
        "AND resdetcont_SysActive=1 " & _
        "AND resdet_SysActive=1 " & _
        "AND transcont_SysActive=1 " & _
        "AND transcont_bustype_UniId=bustype_UniId " & _
        "AND bustype_SysActive=1"

    ''' <summary>
    ''' Loads the one headcount contingent named by the first detail row. Its headcont_bustype_UniId
    ''' is the bus type used throughout headcount mode.
    ''' </summary>
    Const SqlHeadcountCont As String = _
        "SELECT headcont_UniId, headcont_DateFrom, headcont_DateTo, headcont_bustype_UniId " & _
        "FROM istHeadcountCont " & _
        "WHERE headcont_UniId=@headcont_UniId"

    Const SqlProgram As String = _
        "SELECT prog_Name " & _
        "FROM istHeadcount " & _
        "INNER JOIN istHeadcountCont ON headcont_headcount_UniId=headcount_UniId " & _
        "INNER JOIN istProgram ON headcount_program_UniId=prog_UniId " & _
        "WHERE headcont_UniId=@headcont_UniId"

    ''' <summary>
    ''' One active bus type by id. It serves both for the headcount contingent's own type and, in
    ''' either mode, for the type whose map forms the upper deck.
    ''' </summary>
    Const SqlBusTypeByHeadCount As String = _
        "SELECT bustype_UniId, bustype_Name, bustype_Rows, bustype_Cols, bustype_MaxSpace, bustype_UpperDeck, bustype_lower_UniId " & _
        "FROM istBusType " & _
        "WHERE bustype_SysActive=1 " & _
        "AND bustype_UniId=@bustype_UniId"

    ''' <summary>
    ''' Bus types used by one transport contingent. Initialization runs it once per row of
    ''' istTransportCont.
    ''' </summary>
    Const SqlBusTypeByTransport As String = _
        "SELECT DISTINCT bustype_UniId, bustype_Name, bustype_Rows, bustype_Cols, bustype_MaxSpace, bustype_UpperDeck, bustype_lower_UniId " & _
        "FROM istBusType, istTransportCont, istReservationDetailCont, istReservationDetail " & _
        "WHERE bustype_SysActive=1 " & _
        "AND resdetcont_resdet_UniId=resdet_UniId " & _
        "AND resdetcont_transcont_UniId=transcont_UniId " & _
        "AND transcont_bustype_UniId=bustype_UniId " & _
        "AND resdetcont_SysActive=1 " & _
        "AND resdet_SysActive=1 " & _
        "AND transcont_SysActive=1 " & _
        "AND transcont_UniId=@transcont_UniId"

    Const SqlBusTypeUpperByTransport As String = _
        "SELECT DISTINCT bustype_UniId, bustype_Name, bustype_Rows, bustype_Cols, bustype_MaxSpace, bustype_UpperDeck, bustype_lower_UniId " & _
        "FROM istBusType, istTransportCont, istReservationDetailCont, istReservationDetail " & _
        "WHERE bustype_SysActive=1 " & _
        "AND transcont_bustype_UniId=@bustype_UniId "

    ''' <summary>
    ''' Seat positions of one bus type as row, column and label. The same query fills istBusMap for
    ''' the lower deck and istBusMapUpper for the upper deck.
    ''' </summary>
    Const SqlBusMap As String = _
        "SELECT busmap_UniId, busmap_Row, busmap_Col, busmap_Name " & _
        "FROM istBusMap " & _
        "WHERE busmap_SysActive=1 " & _
        "AND busmap_bustype_UniId=@bustype_UniId"

    ''' <summary>
    ''' Active seat rows of the headcount contingent; these are the rows that Save writes back in
    ''' headcount mode.
    ''' </summary>
    Const SqlSeatByHeadCont As String = _
        "SELECT seat_UniId, seat_SysActive, seat_respass_UniId, seat_busmap_UniId, seat_headcont_UniId, seat_transcont_UniId, seat_transstage_UniId " & _
        "FROM istSeat " & _
        "WHERE seat_SysActive=1 " & _
        "AND seat_headcont_UniId=@headcont_UniId"

    ''' <summary>
    ''' Seats of one transport contingent, kept only when that contingent belongs to the given line.
    ''' FillSeat runs it once per line, so only the line that owns the selected contingent adds
    ''' rows.
    ''' </summary>
    Const SqlSeatByTransport As String = _
        "SELECT seat_UniId, seat_SysActive, seat_respass_UniId, seat_busmap_UniId, seat_headcont_UniId, seat_transcont_UniId, seat_transstage_UniId " & _
        "FROM istSeat, istTransportCont, istTransportLine " & _
        "WHERE seat_transcont_UniId=transcont_UniId " & _
        "AND transcont_transline_UniId=transline_UniId " & _
        "AND transline_SysActive=1 " & _
        "AND transcont_SysActive=1 " & _
        "AND seat_SysActive=1 " & _
        "AND transline_UniId=@transline_UniId " & _
        "AND seat_transcont_UniId=@transcont_UniId"

    ''' <summary>
    ''' transcont_Name joins the two datetimes. Each is converted with CONVERT style 20 (yyyy-mm-dd
    ''' hh:mi:ss) and has its dashes swapped for dots, and the two are joined with " - ". The result
    ''' serves as the display text for the contingent list.
    ''' </summary>
    Const SqlTransportCont As String = _
        "SELECT DISTINCT transcont_UniId, transcont_transline_UniId, transcont_bustype_UniId, transcont_DateTimeFrom, transcont_DateTimeTo, transcont_Amount, bustype_lower_UniId, (REPLACE(CONVERT(VARCHAR,transcont_DateTimeFrom,20),'-','.')+' - '+REPLACE(CONVERT(VARCHAR,transcont_DateTimeTo,20),'-','.')) AS transcont_Name " & _
        "FROM istTransportCont,istReservationDetail, istReservationDetailCont, istBusType " & _
        "WHERE transcont_SysActive=1 " & _
        "AND resdetcont_resdet_UniId=resdet_UniId " & _
        "AND resdetcont_transcont_UniId=transcont_UniId " & _
        "AND transcont_bustype_UniId=bustype_UniId " & _
        "AND bustype_SysActive=1 " & _
        "AND resdet_res_TechId=@res_TechId"

    ''' <summary>
    ''' transline_UseStageCont decides how the From and To station lists are filtered (see
    ''' FilterTransportStationFromView).
    ''' </summary>
    Const SqlTranportLine As String = _
        "SELECT DISTINCT transline_UniId, transline_Name, transcont_bustype_UniId, transline_UseStageCont " & _
        "FROM istTransportLine, istTransportCont, istReservationDetail, istReservationDetailCont, istBusType " & _
        "WHERE resdetcont_resdet_UniId=resdet_UniId " & _
        "AND resdetcont_transcont_UniId=transcont_UniId " & _
        "AND transcont_transline_UniId=transline_UniId " & _
        "AND transcont_bustype_UniId=bustype_UniId " & _
        "AND transline_SysActive=1 " & _
        "AND transcont_SysActive=1 " & _
        "AND bustype_SysActive=1 " & _
        "AND resdet_res_TechId=@res_TechId"

    ''' <summary>
    ''' The CASE adds the airport name for transtype 1 and the city name for transtype 2. Any other
    ''' type gives NULL, because the CASE has no ELSE. The LEFT OUTER JOIN keeps stations that have
    ''' no airport.
    ''' </summary>
    Const SqlTransportStation As String = _
        "SELECT DISTINCT transstation_UniId, transstation_transline_UniId, transstation_Number, " & _
        "   (   " & _
        vbTab & "    CASE  " & _
        vbTab & vbTab & "    WHEN transline_transtype_UniId=1 THEN airport_Name+' '+transstation_Name  " & _
        vbTab & vbTab & "    WHEN transline_transtype_UniId=2 THEN city_Name+' '+transstation_Name      " & _
        vbTab & "END " & _
        vbTab & ") AS transstation_Name " & _
        "FROM istTransportLine, istTransportCont, istReservationDetailCont, istReservationDetail, " & _
        vbTab & "istBustype, istCity, istTransportStation LEFT OUTER JOIN istAirport ON transstation_airport_UniId=airport_UniId " & _
        "WHERE transstation_transline_UniId=transline_UniId " & _
        "AND transcont_transline_UniId=transline_UniId " & _
        "AND resdetcont_transcont_UniId=transcont_UniId " & _
        "AND resdetcont_resdet_UniId=resdet_UniId " & _
        "AND transcont_bustype_UniId=bustype_UniId " & _
        "AND resdet_res_TechId=@res_TechId " & _
        "AND transstation_SysActive=1 " & _
        "AND transstation_city_UniId=city_UniId " & _
        "AND transline_SysActive=1 " & _
        "AND bustype_SysActive=1 " & _
        "AND city_SysActive=1"

    ''' <summary>
    ''' Finds stages whose departure and arrival match the chosen From and To stations, and returns
    ''' the sub ids from their group rows under the alias transstage_UniId. It is the first step of
    ''' every stage lookup below.
    ''' </summary>
    Const SqlTransportStageByTransportStation As String = _
        "SELECT transstagegroup_transstage_UniId_Sub AS transstage_UniId " & _
        "FROM istTransportStage, istTransportStageGroup " & _
        "WHERE transstagegroup_transstage_UniId_Main=transstage_UniId " & _
        "AND transstage_transstation_UniId_Departure=@transstation_UniIdFrom " & _
        "AND transstage_transstation_UniId_Arrival=@transstation_UniIdTo " & _
        "AND transstagegroup_SysActive=1 " & _
        "AND transstage_SysActive=1"

    ''' <summary>
    ''' Sub stages grouped under one main stage. A group row that points to itself is excluded, so
    ''' an empty result means the stage has no separate parts.
    ''' </summary>
    Const SqlSubTransportStages As String = _
        "SELECT transstage_UniId " & _
        "FROM istTransportStageGroup, istTransportStage " & _
        "WHERE transstagegroup_transstage_UniId_Main=@transstage_UniId " & _
        "AND transstagegroup_transstage_UniId_Sub=transstage_UniId " & _
        "AND transstagegroup_transstage_UniId_Main<>transstagegroup_transstage_UniId_Sub " & _
        "AND transstagegroup_SysActive=1 " & _
        "AND transstage_SysActive=1"

    Const SqlPassengersOnSeatByTransport As String = _
        "SELECT DISTINCT seat_respass_UniId, respass_Name " & _
        "FROM istSeat, istReservationPassenger " & _
        "WHERE seat_SysActive=1 " & _
        "AND seat_respass_UniId>0 " & _
        "AND seat_respass_UniId=respass_UniId " & _
        "AND respass_SysActive=1 " & _
        "AND seat_transcont_UniId=@transcont_UniId " & _
        "AND seat_transstage_UniId=@transstage_UniId " & _
        "AND seat_busmap_UniId=@busmap_UniId"

    Const SqlPassengersOnSeatByHeadCountBusmap As String = _
        "SELECT DISTINCT seat_respass_UniId, respass_Name " & _
        "FROM istSeat, istReservationPassenger " & _
        "WHERE seat_SysActive=1 " & _
        "AND seat_headcont_UniId=@headcont_UniId " & _
        "AND seat_respass_UniId=respass_UniId " & _
        "AND seat_respass_UniId=@respass_UniId " & _
        "AND respass_SysActive=1 " & _
        "AND seat_busmap_UniId=@busmap_UniId"

    Const SqlPassengersOnSeatByHeadCount As String = _
        "SELECT seat_respass_UniId, respass_Name " & _
        "FROM istSeat, istReservationPassenger " & _
        "WHERE seat_SysActive=1 " & _
        "AND seat_respass_UniId>0 " & _
        "AND seat_headcont_UniId=@headcont_UniId " & _
        "AND seat_busmap_UniId=@busmap_UniId " & _
        "AND respass_SysActive=1 " & _
        "AND seat_respass_UniId=respass_UniId"

    ''' <summary>
    ''' Looked up one id at a time, through ExecuteScalar, by GetRespass_Name and by the headcount
    ''' branch of PutPassengersOnSeats.
    ''' </summary>
    Const SqlGetRespass_Name As String = _
        "SELECT DISTINCT respass_Name " & _
        "FROM istReservationPassenger " & _
        "WHERE respass_SysActive=1 " & _
        "AND respass_UniId=@respass_UniId"


    Private ReadOnly Property Transcont_UniId() As Integer
        Get
            Dim uniId As Integer
            uniId = 0
            If SeatingDS.istReservationDetailCont.Rows.Count > 0 Then
                uniId = SeatingDS.istReservationDetailCont.Rows(0)("resdetcont_transcont_UniId")
            End If
            Return uniId
        End Get
    End Property

    Private ReadOnly Property Transstage_UniId() As Integer
        Get
            Dim uniId As Integer
            uniId = 0
            If SeatingDS.istReservationDetailCont.Rows.Count > 0 Then
                uniId = SeatingDS.istReservationDetailCont.Rows(0)("resdetcont_transstage_UniId")
            End If
            Return uniId
        End Get
    End Property

    ''' <summary>
    ''' Taken from the first detail row only, and 0 when there is none. Initialization, new
    ''' headcount seat rows and the seat and program queries all use it.
    ''' </summary>
    Private ReadOnly Property Headcont_UniId() As Integer
        Get
            Dim uniId As Integer
            uniId = 0
            If SeatingDS.istReservationDetailCont.Rows.Count > 0 Then
                uniId = SeatingDS.istReservationDetailCont.Rows(0)("resdetcont_headcont_UniId")
            End If
            Return uniId
        End Get
    End Property


    ''' <summary>
    ''' In headcount mode the id comes from the loaded contingent. In transport mode it comes from
    ''' the bus-type list, so it follows the user's choice. With seatType none it is 0.
    ''' </summary>
    Private ReadOnly Property Bustype_UniId() As Integer
        Get
            Dim uniId As Integer = 0
            If SeatingDS.istHeadcountCont.Count > 0 AndAlso seatType = TSeatType.headcount Then
                uniId = SeatingDS.istHeadcountCont.Rows(0)("headcont_bustype_UniId")
            ElseIf seatType = TSeatType.transport Then
                uniId = cbBusType_Name.SelectedValue
            End If
            Return uniId
        End Get
    End Property

    ''' <summary>
    ''' The transport branch reads the first row of a view filtered to the selected bus type, so
    ''' that type must be present in istBusType. The headcount branch simply takes the first row.
    ''' </summary>
    Private ReadOnly Property Bustype_Rows() As Integer
        Get
            Dim rows As Integer = 0
            If SeatingDS.istBusType.Count > 0 AndAlso seatType = TSeatType.headcount Then
                rows = SeatingDS.istBusType.Rows(0)("bustype_rows")
            ElseIf SeatingDS.istBusType.Count > 0 AndAlso seatType = TSeatType.transport Then
                Dim busTypeView As New DataView(SeatingDS.istBusType)
                busTypeView.RowFilter = "bustype_UniId=" & cbBusType_Name.SelectedValue
                rows = busTypeView.Item(0)("bustype_Rows")
            End If

            Return rows
        End Get
    End Property

    Private ReadOnly Property Bustype_Cols() As Integer
        Get
            Dim cols As Integer = 0
            If SeatingDS.istBusType.Count > 0 AndAlso seatType = TSeatType.headcount Then
                cols = SeatingDS.istBusType.Rows(0)("bustype_Cols")
            ElseIf SeatingDS.istBusType.Count > 0 AndAlso seatType = TSeatType.transport Then
                Dim busTypeView As New DataView(SeatingDS.istBusType)
                busTypeView.RowFilter = "bustype_UniId=" & cbBusType_Name.SelectedValue
                cols = busTypeView.Item(0)("bustype_Cols")
            End If
            Return cols
        End Get
    End Property

    ''' <summary>
    ''' In transport mode it looks up the selected type's bustype_lower_UniId in istBusTypeUpper. It
    ''' gives 0 when that table has no matching row, which leaves the upper grid with no rows.
    ''' </summary>
    Private ReadOnly Property Bustype_Rows_Upper() As Integer
        Get
            Dim rows As Integer = 0

            If SeatingDS.istBusTypeUpper.Count > 0 AndAlso seatType = TSeatType.headcount Then
                rows = SeatingDS.istBusTypeUpper.Rows(0)("bustype_rows")
            ElseIf SeatingDS.istBusType.Count > 0 AndAlso seatType = TSeatType.transport Then
                Dim busTypeView As New DataView(SeatingDS.istBusTypeUpper)
                busTypeView.RowFilter = "bustype_UniId=" & CType(cbBusType_Name.SelectedItem, System.Data.DataRowView)("bustype_lower_UniId")
                If busTypeView.Count > 0 Then
                    rows = busTypeView.Item(0)("bustype_Rows")
                End If
            End If

            Return rows
        End Get
    End Property

    ''' <summary>
    ''' Same lookup as Bustype_Rows_Upper, for the column count. Either count being 0 makes every
    ''' upper-deck loop skip.
    ''' </summary>
    Private ReadOnly Property Bustype_Cols_Upper() As Integer
        Get
            Dim cols As Integer = 0

            If SeatingDS.istBusTypeUpper.Count > 0 AndAlso seatType = TSeatType.headcount Then
                cols = SeatingDS.istBusTypeUpper.Rows(0)("bustype_Cols")
            ElseIf SeatingDS.istBusType.Count > 0 AndAlso seatType = TSeatType.transport Then
                Dim busTypeView As New DataView(SeatingDS.istBusTypeUpper)
                busTypeView.RowFilter = "bustype_UniId=" & CType(cbBusType_Name.SelectedItem, System.Data.DataRowView)("bustype_lower_UniId")
                If busTypeView.Count > 0 Then
                    cols = busTypeView.Item(0)("bustype_Cols")
                End If
            End If

            Return cols
        End Get
    End Property

    ''' <summary>
    ''' Returns the id of the bus type whose map is loaded as the upper deck. It is 0 when no
    ''' matching row exists, and FillBusMap and initialization treat 0 as no upper map.
    ''' </summary>
    Private ReadOnly Property Bustype_lower_UniId() As Integer
        Get
            Dim uniId As Integer = 0
            If SeatingDS.istBusType.Count > 0 AndAlso seatType = TSeatType.headcount Then
                uniId = SeatingDS.istBusType.Rows(0)("bustype_lower_UniId")
            ElseIf SeatingDS.istBusType.Count > 0 AndAlso seatType = TSeatType.transport Then
                Dim busTypeView As New DataView(SeatingDS.istBusType)
                busTypeView.RowFilter = "bustype_UniId=" & cbBusType_Name.SelectedValue
                If busTypeView.Count > 0 Then
                    uniId = busTypeView.Item(0)("bustype_lower_UniId")
                End If
            End If
            Return uniId
        End Get
    End Property

    ''' <summary>
    ''' Decides whether the upper-deck tab is shown, whether an upper map is loaded, and whether the
    ''' upper print table is built.
    ''' </summary>
    Private ReadOnly Property Bustype_UpperDeck() As Boolean
        Get
            Dim upperDeck As Boolean = False
            If SeatingDS.istBusType.Count > 0 AndAlso seatType = TSeatType.headcount Then
                upperDeck = SeatingDS.istBusType.Rows(0)("bustype_UpperDeck")
            ElseIf SeatingDS.istBusType.Count > 0 AndAlso seatType = TSeatType.transport Then
                Dim busTypeView As New DataView(SeatingDS.istBusType)
                busTypeView.RowFilter = "bustype_UniId=" & cbBusType_Name.SelectedValue
                upperDeck = busTypeView.Item(0)("bustype_UpperDeck")
            End If
            Return upperDeck
        End Get
    End Property


    ''' <summary>
    ''' Only stores the arguments. All data loading waits for the base form's _InitializeDataForm
    ''' event, handled by daldelorSeating__InitializeDataForm.
    ''' </summary>
    Public Sub New(ByVal res_TechId As Integer, ByVal resdet_UniId As Integer, ByVal res_DateFrom As DateTime, ByVal res_DateTo As DateTime, ByVal prog_Name As String)
        MyBase.New(0, CaltaVik.Enums.FormTypes.Container)
        Me.res_TechId = res_TechId
        Me.resdet_UniId = resdet_UniId
        Me.res_DateFrom = res_DateFrom
        Me.res_DateTo = res_DateTo
        Me.prog_Name = prog_Name

        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Reloads istSeat for the selected transport contingent. It needs cbTransCont to have a
    ''' selected item, because the DataRowView cast has nothing to work on when the list is empty.
    ''' Clearing first keeps rows from an earlier contingent out of the grid.
    ''' </summary>
    Private Sub FillSeat()
        Dim sql As String
        Dim drTransport_Line As DataRow

        Me.SeatingDS.istSeat.Rows.Clear()

        For Each drTransport_Line In Me.SeatingDS.istTransportLine
            sql = Me.SqlSeatByTransport
            sql = sql.Replace("@transline_UniId", drTransport_Line("transline_UniId"))
            sql = sql.Replace("@transcont_UniId", CType(Me.cbTransCont.SelectedItem, System.Data.DataRowView)("transcont_UniId"))
            Me.AddAssistantView(sql, Me.SeatingDS.istSeat, "", -1)
        Next drTransport_Line

    End Sub

    ''' <summary>
    ''' Adds a single reservation row built from constructor values. AcceptChanges marks it
    ''' Unchanged, so it does not sit in the dataset as a pending insert.
    ''' </summary>
    Private Sub FillReservation()
        Dim drReservation As SeatingDS.istReservationRow
        drReservation = CType(Me.SeatingDS.istReservation.NewistReservationRow, SeatingDS.istReservationRow)
        drReservation.res_TechId = Me.res_TechId
        drReservation.res_DateFrom = Me.res_DateFrom
        drReservation.res_DateTo = Me.res_DateTo
        Me.SeatingDS.istReservation.Rows.Add(drReservation)
        drReservation.AcceptChanges()
    End Sub

    ''' <summary>
    ''' Same pattern for the program row; headcount mode later also loads program rows through
    ''' SqlProgram.
    ''' </summary>
    Private Sub FillProgram()
        Dim drProgram As SeatingDS.istProgramRow
        drProgram = CType(Me.SeatingDS.istProgram.NewistProgramRow, SeatingDS.istProgramRow)
        drProgram.prog_Name = Me.prog_Name
        Me.SeatingDS.istProgram.Rows.Add(drProgram)
        drProgram.AcceptChanges()
    End Sub

    ''' <summary>
    ''' Writes each map entry's label into busSeat and its busmap_UniId into busSeatId at the same
    ''' row and column, and does the same for the upper deck. SetBusmapByDatagrid relies on that
    ''' pairing to turn a clicked cell into a seat id. The target rows must already exist, so
    ''' CreateBusMap has to run first for the current bus type.
    ''' </summary>
    Private Sub FillBusSeat()
        Dim drBusmap As DataRow
        Dim drBusmapUpper As DataRow
        Dim drBusmapId As DataRow
        Dim drBusmapIdUpper As DataRow

        Dim rowNum As Integer
        Dim colNum As Integer

        ' With a zero lower-deck size nothing is written and the grids keep their previous content
        ' and data source.
        If Me.Bustype_Rows <> 0 AndAlso Me.Bustype_Cols <> 0 Then
            For Each drBusmap In Me.SeatingDS.istBusMap
                rowNum = drBusmap("busmap_Row")
                colNum = drBusmap("busmap_Col")
                ' Positions outside the grid are skipped, not raised. For example, on a type with
                ' 10 rows an entry with busmap_Row 10 or -1 is ignored.
                If rowNum < Me.Bustype_Rows AndAlso colNum < Me.Bustype_Cols AndAlso rowNum >= 0 AndAlso colNum >= 0 Then
                    ' Each listed seat's cell is reset to its bare label here. That is what clears
                    ' the occupant text from an earlier PutPassengersOnSeats pass before the next
                    ' pass adds it again.
                    Me.SeatingDS.Tables("busSeat").Rows(rowNum)(colNum) = drBusmap("busmap_Name")
                End If

            Next drBusmap

            For Each drBusmapUpper In Me.SeatingDS.istBusMapUpper
                rowNum = drBusmapUpper("busmap_Row")
                colNum = drBusmapUpper("busmap_Col")
                ' Upper bounds come from the upper-deck size. With no upper deck they are 0, so
                ' every upper entry is skipped.
                If rowNum < Me.Bustype_Rows_Upper AndAlso colNum < Me.Bustype_Cols_Upper AndAlso rowNum >= 0 AndAlso colNum >= 0 Then
                    Me.SeatingDS.Tables("busSeatUpper").Rows(rowNum)(colNum) = drBusmapUpper("busmap_Name")
                End If
            Next drBusmapUpper


            For Each drBusmapId In Me.SeatingDS.istBusMap
                rowNum = drBusmapId("busmap_Row")
                colNum = drBusmapId("busmap_Col")
                If rowNum < Me.Bustype_Rows AndAlso colNum < Me.Bustype_Cols AndAlso rowNum >= 0 AndAlso colNum >= 0 Then
                    Me.SeatingDS.Tables("busSeatId").Rows(rowNum)(colNum) = drBusmapId("busmap_UniId")
                End If
            Next drBusmapId

            For Each drBusmapIdUpper In Me.SeatingDS.istBusMapUpper
                rowNum = drBusmapIdUpper("busmap_Row")
                colNum = drBusmapIdUpper("busmap_Col")
                If rowNum < Me.Bustype_Rows_Upper AndAlso colNum < Me.Bustype_Cols_Upper AndAlso rowNum >= 0 AndAlso colNum >= 0 Then
                    Me.SeatingDS.Tables("busSeatUpperId").Rows(rowNum)(colNum) = drBusmapIdUpper("busmap_UniId")
                End If
            Next drBusmapIdUpper

            ' The id and label tables are accepted so that the redraw itself leaves no pending
            ' changes in them; only istSeat carries edits.
            Me.SeatingDS.Tables("busSeatId").AcceptChanges()
            Me.SeatingDS.Tables("busSeatUpperId").AcceptChanges()

            Me.SeatingDS.Tables("busSeat").AcceptChanges()
            Me.SeatingDS.Tables("busSeatUpper").AcceptChanges()
            ' Binding happens after the cells are filled, so each call leaves both grids bound to
            ' the freshly written tables.
            Me.dgBusSeat.DataSource = Me.SeatingDS.Tables("busSeat")
            Me.dgBusSeatUpper.DataSource = Me.SeatingDS.Tables("busSeatUpper")

        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the four grid tables from the current bus type's size. Columns are cleared too, so
    ''' switching to a type with a different width leaves no stale columns. The tables must already
    ''' exist; they are added once in daldelorSeating__InitializeDataForm. With no upper deck the upper
    ''' tables end up with zero rows and columns.
    ''' </summary>
    Private Sub CreateBusMap()
        Dim col As Integer
        Dim row As Integer
        Dim colUpper As Integer
        Dim rowUpper As Integer

        Dim capacity As Integer
        Dim capacityUpper As Integer

        ' Nothing is rebuilt when the lower deck size is 0, for example while no bus type row
        ' matches the selection.
        If Me.Bustype_Rows <> 0 AndAlso Me.Bustype_Cols <> 0 Then

            ' Tables(...) finds a table by name without regard to case when no two names differ
            ' only by case, so "BusSeat" here and "busSeat" below name the same table.
            Me.SeatingDS.Tables("BusSeat").Clear()
            Me.SeatingDS.Tables("BusSeat").Columns.Clear()
            capacity = Me.Bustype_Cols
            For col = 0 To capacity - 1
                Me.SeatingDS.Tables("busSeat").Columns.Add()
            Next col

            capacity = Me.Bustype_Rows
            For row = 0 To capacity - 1
                Me.SeatingDS.Tables("busSeat").Rows.Add(Me.SeatingDS.Tables("busSeat").NewRow)
            Next row

            Me.SeatingDS.Tables("BusSeatUpper").Clear()
            Me.SeatingDS.Tables("BusSeatUpper").Columns.Clear()
            ' The upper tables are sized from the upper-deck properties, which give 0 on a
            ' single-deck type.
            capacityUpper = Me.Bustype_Cols_Upper
            For colUpper = 0 To capacityUpper - 1
                Me.SeatingDS.Tables("busSeatUpper").Columns.Add()
            Next colUpper

            capacityUpper = Me.Bustype_Rows_Upper
            For rowUpper = 0 To capacityUpper - 1
                Me.SeatingDS.Tables("busSeatUpper").Rows.Add(Me.SeatingDS.Tables("busSeatUpper").NewRow)
            Next rowUpper

            Me.SeatingDS.Tables("BusSeatId").Clear()
            Me.SeatingDS.Tables("BusSeatId").Columns.Clear()
            capacity = Me.Bustype_Cols
            For col = 0 To capacity - 1
                Me.SeatingDS.Tables("busSeatId").Columns.Add()
            Next col

            capacity = Me.Bustype_Rows
            For row = 0 To capacity - 1
                Me.SeatingDS.Tables("busSeatId").Rows.Add(Me.SeatingDS.Tables("busSeatId").NewRow)
            Next row

            Me.SeatingDS.Tables("BusSeatUpperId").Clear()
            Me.SeatingDS.Tables("BusSeatUpperId").Columns.Clear()
            capacityUpper = Me.Bustype_Cols_Upper
            For colUpper = 0 To capacityUpper - 1
                Me.SeatingDS.Tables("busSeatUpperId").Columns.Add()
            Next colUpper

            capacityUpper = Me.Bustype_Rows_Upper
            For rowUpper = 0 To capacityUpper - 1
                Me.SeatingDS.Tables("busSeatUpperId").Rows.Add(Me.SeatingDS.Tables("busSeatUpperId").NewRow)
            Next rowUpper
        End If
    End Sub

    ''' <summary>
    ''' Adds occupant text to seat cells from istSeat. acceptChanges only decides whether the grid
    ''' tables are accepted afterwards; istSeat itself is never accepted here. FillBusSeat must have
    ''' run first, because PutPassengerOnSeat only labels a cell that still holds the bare seat
    ''' label or that differs from the new text.
    ''' </summary>
    Private Sub PutPassengersOnSeats(ByVal acceptChanges As Boolean)
        Dim drBusmap As DataRow
        Dim drBusmapUpper As DataRow
        Dim sql As String
        Dim drSeats As DataRow()
        Dim sqlRespass As String
        Dim drTransportStage As DataRow
        Dim drRespass_Name As String
        Dim drSeat As DataRow
        Dim drPassenger As DataRow()
        Dim drTransportStageUniIdFrom As DataTable

        If Me.seatType = TSeatType.headcount Then
            For Each drBusmap In Me.SeatingDS.istBusMap
                ' DataTable.Select returns current rows only, so seat rows deleted in this session
                ' no longer count as taken.
                drSeats = Me.SeatingDS.istSeat.Select("seat_busmap_UniId=" & drBusmap("busmap_UniId"))
                ' A seat is labelled only when exactly one seat row points to it. With zero rows,
                ' or two or more, the cell keeps its bare label.
                If drSeats.Length = 1 Then
                    sqlRespass = Me.SqlGetRespass_Name
                    sqlRespass = sqlRespass.Replace("@respass_UniId", drSeats(0)("seat_respass_UniId"))
                    ' The name comes from the database one seat at a time, not from
                    ' istReservationPassenger.
                    drRespass_Name = CaltaVik.Globals.ExecuteScalar(sqlRespass, Me.Connection, False)

                    Me.PutPassengerOnSeat(drBusmap("busmap_UniId"), drSeats(0)("seat_respass_UniId"), drRespass_Name)
                End If

                ' Accepting inside the loop, after each map entry, leaves both grid tables with no
                ' pending changes once the loop ends.
                If acceptChanges = True Then
                    Me.SeatingDS.Tables("BusSeat").AcceptChanges()
                    Me.SeatingDS.Tables("BusSeatUpper").AcceptChanges()
                End If

            Next drBusmap

            For Each drBusmapUpper In Me.SeatingDS.istBusMapUpper
                drSeats = Me.SeatingDS.istSeat.Select("seat_busmap_UniId=" & drBusmapUpper("busmap_UniId"))

                If drSeats.Length = 1 Then
                    sqlRespass = Me.SqlGetRespass_Name
                    sqlRespass = sqlRespass.Replace("@respass_UniId", drSeats(0)("seat_respass_UniId"))
                    drRespass_Name = CaltaVik.Globals.ExecuteScalar(sqlRespass, Me.Connection, False)

                    Me.PutPassengerOnSeat(drBusmapUpper("busmap_UniId"), drSeats(0)("seat_respass_UniId"), drRespass_Name, True)
                End If

                If acceptChanges = True Then
                    Me.SeatingDS.Tables("BusSeat").AcceptChanges()
                    Me.SeatingDS.Tables("BusSeatUpper").AcceptChanges()
                End If

            Next drBusmapUpper


        ElseIf Me.seatType = TSeatType.transport Then
            ' Works out the stages between the chosen From and To stations. It takes the sub
            ' stages of the first id the station query returns. If that id has no sub stages, or
            ' the station query found nothing, it falls back to the station query's own result.
            ' PutPassengerOnSeat and SetPassengersSeat repeat these same three steps.
            sql = Me.SqlTransportStageByTransportStation
            sql = sql.Replace("@transstation_UniIdFrom", Me.cbTransstation_NameFrom.SelectedValue)
            sql = sql.Replace("@transstation_UniIdTo", Me.cbTransstation_NameTo.SelectedValue)
            drTransportStageUniIdFrom = CaltaVik.Globals.ExecuteReader(sql, Me.Connection, Nothing, False, Nothing, -1)

            If drTransportStageUniIdFrom.Rows.Count > 0 Then
                sql = Me.SqlSubTransportStages
                sql = sql.Replace("@transstage_UniId", drTransportStageUniIdFrom.Rows(0)("transstage_UniId"))
                drTransportStageUniIdFrom = CaltaVik.Globals.ExecuteReader(sql, Me.Connection, Nothing, False, Nothing, -1)
            End If

            If drTransportStageUniIdFrom.Rows.Count <= 0 Then
                sql = Me.SqlTransportStageByTransportStation
                sql = sql.Replace("@transstation_UniIdFrom", Me.cbTransstation_NameFrom.SelectedValue)
                sql = sql.Replace("@transstation_UniIdTo", Me.cbTransstation_NameTo.SelectedValue)
                drTransportStageUniIdFrom = CaltaVik.Globals.ExecuteReader(sql, Me.Connection, Nothing, False, Nothing, -1)
            End If


            ' Each stage is handled separately. A seat booked for only some of the stages still
            ' gets labelled, and PutPassengerOnSeat adds the partial-stage marker.
            For Each drTransportStage In drTransportStageUniIdFrom.Rows
                ' The filter pairs the stage with the selected contingent, so seat rows of other
                ' contingents loaded in istSeat are ignored.
                drSeats = Me.SeatingDS.istSeat.Select("seat_transstage_UniId=" & drTransportStage("transstage_UniId") & " AND seat_transcont_UniId=" & Me.cbTransCont.SelectedValue)

                For Each drSeat In drSeats
                    If drSeat.RowState <> DataRowState.Deleted Then
                        If drSeat("seat_respass_UniId") <> 0 Then
                            drPassenger = Me.SeatingDS.istReservationPassenger.Select("respass_UniId=" & drSeat("seat_respass_UniId"))
                            If drPassenger.Length > 0 Then
                                ' A passenger missing from the local list is labelled with id 0
                                ' and an empty name. PutPassengerOnSeat then works out the text
                                ' from the seat rows alone.
                                Me.PutPassengerOnSeat(drSeat("seat_busmap_UniId"), drSeat("seat_respass_UniId"), drPassenger(0)("respass_Name"))
                            Else
                                Me.PutPassengerOnSeat(drSeat("seat_busmap_UniId"), 0, "")
                            End If
                        End If
                    End If
                Next drSeat

                ' The same seats are offered to the upper deck. PutPassengerOnSeat does nothing
                ' when the busmap id is not in that deck's map, so each seat ends up labelled on
                ' one deck only.
                For Each drSeat In drSeats
                    If drSeat.RowState <> DataRowState.Deleted Then
                        If drSeat("seat_respass_UniId") <> 0 Then
                            drPassenger = Me.SeatingDS.istReservationPassenger.Select("respass_UniId=" & drSeat("seat_respass_UniId"))
                            If drPassenger.Length > 0 Then
                                Me.PutPassengerOnSeat(drSeat("seat_busmap_UniId"), drSeat("seat_respass_UniId"), drPassenger(0)("respass_Name"), True)
                            Else
                                Me.PutPassengerOnSeat(drSeat("seat_busmap_UniId"), 0, "", True)
                            End If
                        End If
                    End If
                Next drSeat

                If acceptChanges = True Then
                    Me.SeatingDS.Tables("BusSeat").AcceptChanges()
                    Me.SeatingDS.Tables("BusSeatUpper").AcceptChanges()
                End If
            Next drTransportStage
        End If

    End Sub


    ''' <summary>
    ''' Writes "label (text)" into one seat cell. In headcount mode the text is just the passenger
    ''' name. In transport mode the text depends on who holds the seat on each stage between the
    ''' chosen stations. respass_Name is the caller's candidate; busmapStateOwner, once set, takes
    ''' precedence in the cell text.
    ''' </summary>
    Private Sub PutPassengerOnSeat(ByVal busmap_UniId As Integer, ByVal respass_UniId As Integer, ByVal respass_Name As String, Optional ByVal IsUpperDeck As Boolean = False)
        Dim drBusmaps As DataRow()
        Dim col As Integer
        Dim row As Integer
        Dim busmapStateOwner As String
        Dim somebodySeatsOnTheLine As Boolean
        Dim respassUniId As ArrayList
        Dim transstagesView As DataView
        Dim drTransportStages As DataTable
        Dim drTransportStage As DataRow
        Dim drPassenger As DataRowView
        Dim sql As String
        Dim rowFilter As String
        Dim busSeatName As String

        ' Picks the deck's map table and grid table together. An id that is not in that deck's map
        ' leaves drBusmaps empty, and the method returns without a change.
        If Not IsUpperDeck Then
            drBusmaps = Me.SeatingDS.istBusMap.Select("busmap_UniId=" & busmap_UniId.ToString)
            busSeatName = "BusSeat"
        Else
            drBusmaps = Me.SeatingDS.istBusMapUpper.Select("busmap_UniId=" & busmap_UniId.ToString)
            busSeatName = "BusSeatUpper"
        End If


        If drBusmaps.Length > 0 Then
            col = drBusmaps(0)("busmap_Col")
            row = drBusmaps(0)("busmap_Row")

            busmapStateOwner = ""
            ' Negative positions come from map rows that have no place in the grid, and they are
            ' never written.
            If col > -1 AndAlso row > -1 Then

                If Not Me.seatType = TSeatType.headcount Then
                    If Me.seatType = TSeatType.transport Then
                        sql = Me.SqlTransportStageByTransportStation
                        sql = sql.Replace("@transstation_UniIdFrom", Me.cbTransstation_NameFrom.SelectedValue)
                        sql = sql.Replace("@transstation_UniIdTo", Me.cbTransstation_NameTo.SelectedValue)
                        drTransportStages = CaltaVik.Globals.ExecuteReader(sql, Me.Connection, Nothing, False, Nothing, -1)

                        If drTransportStages.Rows.Count > 0 Then
                            sql = Me.SqlSubTransportStages
                            sql = sql.Replace("@transstage_UniId", drTransportStages.Rows(0)("transstage_UniId"))
                            drTransportStages = CaltaVik.Globals.ExecuteReader(sql, Me.Connection, Nothing, False, Nothing, -1)
                        End If

                        If drTransportStages.Rows.Count <= 0 Then
                            sql = Me.SqlTransportStageByTransportStation
                            sql = sql.Replace("@transstation_UniIdFrom", Me.cbTransstation_NameFrom.SelectedValue)
                            sql = sql.Replace("@transstation_UniIdTo", Me.cbTransstation_NameTo.SelectedValue)
                            drTransportStages = CaltaVik.Globals.ExecuteReader(sql, Me.Connection, Nothing, False, Nothing, -1)
                        End If

                        If drTransportStages.Rows.Count > 0 Then

                            ' somebodySeatsOnTheLine becomes True when at least one stage has no
                            ' seat row for this seat, meaning the seat is free for part of the
                            ' trip.
                            somebodySeatsOnTheLine = False
                            respassUniId = New ArrayList
                            ' The view sees current rows only, so seat rows deleted in the session
                            ' are not counted.
                            transstagesView = New DataView(Me.SeatingDS.istSeat)
                            For Each drTransportStage In drTransportStages.Rows
                                ' The filter is replaced only while the view still has rows. After
                                ' the first stage that has no row for this seat, the empty filter
                                ' stays in place, later stages add no passengers, and the flag
                                ' stays True.
                                If transstagesView.Count > 0 Then
                                    rowFilter = "seat_transcont_UniId=@transcont_UniId AND seat_transstage_UniId=@transstage_UniId AND seat_busmap_UniId=@busmap_UniId"
                                    rowFilter = rowFilter.Replace("@transcont_UniId", Me.cbTransCont.SelectedValue)
                                    rowFilter = rowFilter.Replace("@transstage_UniId", drTransportStage("transstage_UniId"))
                                    rowFilter = rowFilter.Replace("@busmap_UniId", busmap_UniId.ToString)
                                    transstagesView.RowFilter = rowFilter

                                    ' Collects distinct passenger ids across stages. For example,
                                    ' passenger 5 on stage A and passenger 7 on stage B gives a
                                    ' count of 2.
                                    For Each drPassenger In transstagesView
                                        If respassUniId.Contains(drPassenger("seat_respass_UniId")) = False Then
                                            respassUniId.Add(drPassenger("seat_respass_UniId"))
                                        End If
                                    Next drPassenger

                                End If
                                somebodySeatsOnTheLine = somebodySeatsOnTheLine Or transstagesView.Count = 0
                            Next drTransportStage

                            ' With a single holder, the view is refiltered to that passenger's
                            ' seat rows across all stages and contingents, and the first row's id
                            ' is used for the name lookup.
                            If respassUniId.Count = 1 Then
                                rowFilter = "seat_respass_UniId=@respass_UniId"
                                rowFilter = rowFilter.Replace("@respass_UniId", respassUniId(0))
                                transstagesView.RowFilter = rowFilter

                                ' A matching name keeps the candidate. An empty candidate takes
                                ' the holder's name from the database.
                                If transstagesView.Count > 0 AndAlso Me.GetRespass_Name(transstagesView(0)("seat_respass_UniId")) = respass_Name Then
                                    busmapStateOwner = respass_Name
                                ElseIf transstagesView.Count > 0 AndAlso respass_Name = "" Then
                                    busmapStateOwner = Me.GetRespass_Name(transstagesView(0)("seat_respass_UniId"))
                                End If

                                ' Partial occupancy adds "/szabad" to the text. For example, seat
                                ' "12" held by Name on stage A only, with B free, becomes "12
                                ' (Name/szabad)".
                                If somebodySeatsOnTheLine = True AndAlso busmapStateOwner <> "" Then
                                    busmapStateOwner = busmapStateOwner & "/szabad"
                                End If

                                If somebodySeatsOnTheLine = True AndAlso respass_Name <> "" Then
                                    respass_Name = respass_Name & "/szabad"
                                End If

                            End If

                            ' Two or more holders give the fixed text "foglalt", plus "/szabad"
                            ' when at least one stage is free.
                            If respassUniId.Count > 1 AndAlso somebodySeatsOnTheLine = False Then
                                busmapStateOwner = "foglalt"
                            ElseIf respassUniId.Count > 1 Then
                                If somebodySeatsOnTheLine = True Then
                                    busmapStateOwner = "foglalt/szabad"
                                End If
                            End If
                        End If
                    End If
                End If

                ' A cell that still shows the bare label is given the owner text, or the candidate
                ' name when there is no owner. Calling again with the same name leaves "12 (Name)"
                ' unchanged, so repeated passes are idempotent.
                If Me.SeatingDS.Tables(busSeatName).Rows(row)(col) = drBusmaps(0)("busmap_Name") AndAlso (respass_Name <> "" OrElse busmapStateOwner <> "") Then
                    Me.SeatingDS.Tables(busSeatName).Rows(row)(col) = drBusmaps(0)("busmap_Name") & " (" & IIf(busmapStateOwner = "", respass_Name, busmapStateOwner) & ")"
                ElseIf Me.SeatingDS.Tables(busSeatName).Rows(row)(col) <> drBusmaps(0)("busmap_Name") & " (" & respass_Name & ")" Then
                    ' Otherwise the cell is reset to the bare label plus owner text. A cell
                    ' already labelled for a different passenger, with no owner computed, reverts
                    ' to its bare label.
                    Me.SeatingDS.Tables(busSeatName).Rows(row)(col) = drBusmaps(0)("busmap_Name") & IIf(busmapStateOwner <> "", " (" & busmapStateOwner & ")", "")
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sets cbBusmap_Name to the selected passenger's lower-deck seat, or to 0. Setting
    ''' SelectedValue raises cbBusmap_Name_SelectedValueChanged; SetPassengersSeat's guard keeps
    ''' that from looping when the call comes from inside it.
    ''' </summary>
    Private Sub SelectBusmap_Name()

        Dim respass_UniId As Integer
        Dim busmap As Integer
        Dim drBusmaps As DataView
        Dim sql As String
        Dim drTransports As DataTable
        Dim drSeat As DataRow()

        respass_UniId = cbRespass_Name.SelectedValue
        ' drSeat stays Nothing in transport mode when no stage matches the stations, and in mode
        ' none. Both cases end with the list at 0.
        drSeat = Nothing

        ' Headcount mode matches any seat row of the passenger. Transport mode matches only the
        ' first stage the station query returns, without expanding it into sub stages.
        If seatType = TSeatType.headcount Then
            drSeat = Me.SeatingDS.istSeat.Select("seat_respass_UniId=" & respass_UniId)
        ElseIf seatType = TSeatType.transport Then
            sql = Me.SqlTransportStageByTransportStation
            sql = sql.Replace("@transstation_UniIdFrom", Me.cbTransstation_NameFrom.SelectedValue)
            sql = sql.Replace("@transstation_UniIdTo", Me.cbTransstation_NameTo.SelectedValue)
            drTransports = CaltaVik.Globals.ExecuteReader(sql, Me.Connection, Nothing, False, Nothing, -1)
            If drTransports.Rows.Count > 0 Then
                drSeat = Me.SeatingDS.istSeat.Select("seat_respass_UniId=" & respass_UniId & " AND seat_transstage_UniId=" & drTransports.Rows(0)("transstage_UniId"))
            End If
        End If

        ' The list is reset first, so a passenger without a seat, or with a seat on the other
        ' deck, shows 0.
        cbBusmap_Name.SelectedValue = 0

        ' The seat is selected only when it belongs to the lower map; an upper-deck seat is
        ' handled by SelectUpperBusmap_Name.
        If Not drSeat Is Nothing AndAlso drSeat.Length > 0 AndAlso respass_UniId <> 0 Then
            busmap = drSeat(0)("seat_busmap_UniId")
            drBusmaps = New DataView(Me.SeatingDS.istBusMap)
            drBusmaps.RowFilter = "busmap_UniId=" & busmap
            If drBusmaps.Count > 0 Then
                cbBusmap_Name.SelectedValue = busmap
            End If
        End If

    End Sub

    ''' <summary>
    ''' The upper-deck version of SelectBusmap_Name. It changes nothing when the current bus type
    ''' has no upper deck.
    ''' </summary>
    Private Sub SelectUpperBusmap_Name()
        Dim respass_UniId As Integer
        Dim busmap As Integer
        Dim drBusmaps As DataView
        Dim sql As String
        Dim drTransports As DataTable
        Dim drSeat As DataRow()

        drSeat = Nothing

        If Bustype_UpperDeck = True Then

            respass_UniId = cbRespass_Name.SelectedValue

            If seatType = TSeatType.headcount Then
                drSeat = Me.SeatingDS.istSeat.Select("seat_respass_UniId=" & respass_UniId)
            ElseIf seatType = TSeatType.transport Then
                sql = Me.SqlTransportStageByTransportStation
                sql = sql.Replace("@transstation_UniIdFrom", Me.cbTransstation_NameFrom.SelectedValue)
                sql = sql.Replace("@transstation_UniIdTo", Me.cbTransstation_NameTo.SelectedValue)
                drTransports = CaltaVik.Globals.ExecuteReader(sql, Me.Connection, Nothing, False, Nothing, -1)
                If drTransports.Rows.Count > 0 Then
                    drSeat = Me.SeatingDS.istSeat.Select("seat_respass_UniId=" & respass_UniId & " AND seat_transstage_UniId=" & drTransports.Rows(0)("transstage_UniId"))
                End If
            End If

            cbUpperBusmap_Name.SelectedValue = 0

            If Not drSeat Is Nothing AndAlso drSeat.Length > 0 AndAlso respass_UniId <> 0 Then
                busmap = drSeat(0)("seat_busmap_UniId")
                drBusmaps = New DataView(Me.SeatingDS.istBusMapUpper)
                drBusmaps.RowFilter = "busmap_UniId=" & busmap
                If drBusmaps.Count > 0 Then
                    cbUpperBusmap_Name.SelectedValue = busmap
                End If
            End If

        End If

    End Sub

    ''' <summary>
    ''' Moves the selected passenger onto the seat chosen in the given list by adding, reassigning
    ''' or deleting istSeat rows, then redraws the grids. It acts only when that list is visible and
    ''' enabled and no call is already running.
    ''' </summary>
    Private Sub SetPassengersSeat(ByVal cb As ComboBox)
        Dim sql As String
        Dim drBusmaps As DataRow()
        Dim drBusmap As SeatingDS.istSeatRow
        Dim drSeat As DataRow()
        Dim drTransportStages As DataTable
        Dim drTransportStage As DataRow
        Dim drSeatPassengerNull As SeatingDS.istSeatRow
        Dim drBusmapNull As DataRow
        Dim drSeatBusmapNull_Elem As DataRow()

        If cb.Visible = True AndAlso cb.Enabled = True AndAlso Not isBusmapSelected Then

            ' Set before any list value changes, so the SelectedValueChanged events raised below
            ' return at once.
            isBusmapSelected = True

            If seatType = TSeatType.headcount Then

                ' drBusmaps holds the seat rows on the chosen seat; drSeat holds the rows of the
                ' chosen passenger.
                drBusmaps = Me.SeatingDS.istSeat.Select("seat_Busmap_UniId=" & cb.SelectedValue.ToString)
                drSeat = Me.SeatingDS.istSeat.Select("seat_respass_UniId=" & cbRespass_Name.SelectedValue.ToString)

                ' When the chosen seat is free (value 0, no row, or a row with passenger 0), the
                ' passenger's previous seat row is deleted, which frees their old seat. Only the
                ' first matching row is deleted.
                If cb.SelectedValue = 0 OrElse drBusmaps.Length = 0 OrElse drBusmaps(0)("seat_respass_UniId") = 0 Then
                    If drSeat.Length > 0 AndAlso drSeat(0)("seat_respass_UniId") = cbRespass_Name.SelectedValue Then
                        drSeat(0).Delete()
                    End If
                End If


                ' A seat row with passenger 0 is reused. A seat with no row gets a new row for the
                ' headcount contingent, with stage and contingent 0. A seat held by another
                ' passenger is left as it is, and then nothing changes.
                If drBusmaps.Length > 0 AndAlso drBusmaps(0)("seat_respass_UniId") = 0 Then
                    drBusmaps(0)("seat_respass_UniId") = cbRespass_Name.SelectedValue
                ElseIf cb.SelectedValue > 0 Then
                    If drBusmaps.Length = 0 Then
                        drBusmap = CType(Me.SeatingDS.istSeat.NewistSeatRow, SeatingDS.istSeatRow)
                        drBusmap.seat_busmap_UniId = cb.SelectedValue
                        drBusmap.seat_respass_UniId = cbRespass_Name.SelectedValue
                        drBusmap.seat_transstage_UniId = 0
                        drBusmap.seat_transcont_UniId = 0
                        drBusmap.seat_headcont_UniId = Me.Headcont_UniId
                        Me.SeatingDS.istSeat.AddistSeatRow(drBusmap)
                    End If

                    Me.SelectBusmap_Name()
                    Me.SelectUpperBusmap_Name()

                End If

            ElseIf seatType = TSeatType.transport Then

                ' Stages are resolved exactly as in PutPassengersOnSeats, and the change below is
                ' applied one stage at a time.
                sql = Me.SqlTransportStageByTransportStation
                sql = sql.Replace("@transstation_UniIdFrom", Me.cbTransstation_NameFrom.SelectedValue)
                sql = sql.Replace("@transstation_UniIdTo", Me.cbTransstation_NameTo.SelectedValue)
                drTransportStages = CaltaVik.Globals.ExecuteReader(sql, Me.Connection, Nothing, False, Nothing, -1)


                If drTransportStages.Rows.Count > 0 Then
                    sql = Me.SqlSubTransportStages
                    sql = sql.Replace("@transstage_UniId", drTransportStages.Rows(0)("transstage_UniId"))
                    drTransportStages = CaltaVik.Globals.ExecuteReader(sql, Me.Connection, Nothing, False, Nothing, -1)
                End If

                If drTransportStages.Rows.Count <= 0 Then
                    sql = Me.SqlTransportStageByTransportStation
                    sql = sql.Replace("@transstation_UniIdFrom", Me.cbTransstation_NameFrom.SelectedValue)
                    sql = sql.Replace("@transstation_UniIdTo", Me.cbTransstation_NameTo.SelectedValue)
                    drTransportStages = CaltaVik.Globals.ExecuteReader(sql, Me.Connection, Nothing, False, Nothing, -1)
                End If


                For Each drTransportStage In drTransportStages.Rows
                    If drTransportStages.Rows.Count > 0 Then
                        ' For each stage, drSeatBusmapNull_Elem holds the rows on the chosen seat
                        ' and drSeat holds the passenger's rows.
                        drSeatBusmapNull_Elem = Me.SeatingDS.istSeat.Select("seat_busmap_UniId=" & cb.SelectedValue & " AND seat_transstage_UniId=" & drTransportStage("transstage_UniId"))
                        drSeat = Me.SeatingDS.istSeat.Select("seat_respass_UniId=" & cbRespass_Name.SelectedValue.ToString & " AND seat_transstage_UniId=" & drTransportStage("transstage_UniId"))
                    Else
                        Return
                    End If

                    ' On a stage where the chosen seat is free, all of the passenger's rows for
                    ' that stage are deleted. For example, moving from seat 3 to seat 4 on stages
                    ' A and B deletes both seat-3 rows.
                    If cb.SelectedValue = 0 OrElse drSeatBusmapNull_Elem.Length = 0 OrElse drSeatBusmapNull_Elem.Length > 0 AndAlso drSeatBusmapNull_Elem(0)("seat_respass_UniId") = 0 Then
                        If drSeat.Length > 0 AndAlso drSeat(0)("seat_respass_UniId") = cbRespass_Name.SelectedValue Then
                            For Each drBusmapNull In drSeat
                                drBusmapNull.Delete()
                            Next drBusmapNull
                        End If
                    End If


                    ' Fills an empty seat row, or adds one carrying stage, selected contingent and
                    ' passenger, with headcont 0. A stage where another passenger holds the seat
                    ' is skipped, so a move can succeed on some stages and not on others.
                    If drSeatBusmapNull_Elem.Length > 0 AndAlso drSeatBusmapNull_Elem(0)("seat_respass_UniId") = 0 AndAlso cb.SelectedValue > 0 Then
                        drSeatBusmapNull_Elem(0)("seat_respass_UniId") = cbRespass_Name.SelectedValue
                    ElseIf cb.SelectedValue > 0 AndAlso drSeatBusmapNull_Elem.Length = 0 Then
                        drSeatPassengerNull = CType(Me.SeatingDS.istSeat.NewistSeatRow, SeatingDS.istSeatRow)
                        drSeatPassengerNull.seat_busmap_UniId = cb.SelectedValue
                        drSeatPassengerNull.seat_transstage_UniId = drTransportStage("transstage_UniId")
                        drSeatPassengerNull.seat_transcont_UniId = Me.cbTransCont.SelectedValue
                        drSeatPassengerNull.seat_respass_UniId = Me.cbRespass_Name.SelectedValue
                        drSeatPassengerNull.seat_headcont_UniId = 0
                        Me.SeatingDS.istSeat.AddistSeatRow(drSeatPassengerNull)
                    End If

                Next drTransportStage
            End If

            ' The lists are resynced, the upper tab is toggled for the current bus type, and the
            ' grids are rewritten from istSeat. Grid changes are not accepted, and the guard is
            ' cleared last.
            Me.SelectBusmap_Name()
            Me.SelectUpperBusmap_Name()

            If Me.Bustype_UpperDeck = False AndAlso Me.tbBusSeat.TabPages.Count = 2 Then
                Me.tpBusSeatUpper = Me.tbBusSeat.TabPages.Item(1)
                Me.tbBusSeat.TabPages.RemoveAt(1)
            ElseIf Me.Bustype_UpperDeck = True AndAlso Me.tbBusSeat.TabPages.Count = 1 Then
                Me.tbBusSeat.TabPages.Add(Me.tpBusSeatUpper)
            End If

            Me.FillBusSeat()
            Me.PutPassengersOnSeats(False)
            Me.isBusmapSelected = False
        End If
    End Sub

    ''' <summary>
    ''' Turns each lower-grid row into one report line. Each cell is passed to FillRemainders with
    ''' width 30, left alignment and space fill, and the results are joined in column order.
    ''' </summary>
    Private Sub ProduceLowerDataForReport()
        Me.SeatingDS.Tables("BusSeatPrint").Rows.Clear()

        ' With no grid rows, for example in mode none, the print table is only cleared.
        If Me.SeatingDS.Tables("BusSeat").Rows.Count > 0 Then

            Dim row As Integer
            Dim col As Integer
            Dim drSeat As DataRow
            Dim strRow As String

            For row = 0 To Me.Bustype_Rows - 1
                strRow = ""
                For col = 0 To Me.Bustype_Cols - 1
                    strRow = strRow & CaltaVik.Globals.FillRemainders(Me.SeatingDS.Tables("BusSeat").Rows.Item(row)(col), 30, CaltaVik.Enums.AlignmentType.Left, " "c, True)
                Next col

                drSeat = Me.SeatingDS.Tables("BusSeatPrint").NewRow
                drSeat(0) = strRow
                Me.SeatingDS.Tables("BusSeatPrint").Rows.Add(drSeat)
            Next row
        End If
    End Sub

    ''' <summary>
    ''' The upper print table is always cleared, and rebuilt only when the bus has an upper deck.
    ''' </summary>
    Private Sub ProduceUpperDataForReport()
        Me.SeatingDS.Tables("BusSeatUpperPrint").Rows.Clear()

        If Me.Bustype_UpperDeck Then

            If Me.SeatingDS.Tables("BusSeatUpper").Rows.Count > 0 Then
                Dim row As Integer
                Dim col As Integer
                Dim drSeatUpper As DataRow
                Dim strRowUpper As String

                For row = 0 To Me.Bustype_Rows_Upper - 1
                    strRowUpper = ""
                    For col = 0 To Me.Bustype_Cols_Upper - 1
                        strRowUpper = strRowUpper & CaltaVik.Globals.FillRemainders(Me.SeatingDS.Tables("BusSeatUpper").Rows.Item(row)(col), 30, CaltaVik.Enums.AlignmentType.Left, " "c, True)
                    Next col
                    drSeatUpper = Me.SeatingDS.Tables("BusSeatUpperPrint").NewRow
                    drSeatUpper(0) = strRowUpper
                    Me.SeatingDS.Tables("BusSeatUpperPrint").Rows.Add(drSeatUpper)
                Next row
            End If
        End If
    End Sub

    Private Sub ProduceDataForReport()
        Me.ProduceLowerDataForReport()
        Me.ProduceUpperDataForReport()
    End Sub

    ''' <summary>
    ''' The report view is built over the whole of SeatingDS, so ProduceDataForReport must fill the
    ''' print tables before this runs. The navigator button chooses between opening the view as a
    ''' form, printing it or exporting it.
    ''' </summary>
    Private Sub Print(ByVal e As CaltaVik.EventArgs.PrintEventArg)

        Dim cr As New CaltaVik.daldelorPrintView("Buszulesrend.rpt", Me.SeatingDS, "", New String() {"Cim", "Verzio"}, New String() {"Buszülésrend", "", Nothing}, "", Nothing, Nothing, Nothing, "", 0, 0, 0, 0)

        Select Case e.NavigatorBTN

            Case CaltaVik.Enums.NavigatorButtons.Form
                ' The late-bound call on MdiParent opens the report view as a child form. The
                ' print and export branches instead close the view as soon as the action returns.
                CObj(Me.MdiParent).FormBirth(cr, Me)

            Case CaltaVik.Enums.NavigatorButtons.Print
                cr.Print()
                cr.Close()

            Case CaltaVik.Enums.NavigatorButtons.Export
                cr.Export()
                cr.Close()

        End Select
    End Sub

    Private Sub SetTbBusSeatState()
        ' The seat tables are made at the end of the setup; a trip list filled before has nothing to show yet.
        If seatType = TSeatType.transport AndAlso Not IsNothing(Me.SeatingDS.Tables("BusSeat")) Then
            Me.SeatingDS.Tables("BusSeat").Clear()
            Me.SeatingDS.Tables("BusSeatUpper").Clear()

            Me.CreateBusMap()
            Me.FillBusSeat()

            Me.PutPassengersOnSeats(True)

            Me.SelectBusmap_Name()
            Me.SelectUpperBusmap_Name()
        End If
    End Sub


    ''' <summary>
    ''' Mono leaves a bound list unselected when its view is filled or filtered again; Windows stands it
    ''' on the first row, as the code here expects.
    ''' </summary>
    Private Shared Sub SelectFirstRow(ByVal ParamArray Lists() As ComboBox)
        For Each List As ComboBox In Lists
            If List.SelectedIndex < 0 AndAlso List.Items.Count > 0 Then List.SelectedIndex = 0
        Next
    End Sub

    ''' <summary>
    ''' For lines that use stage contingents, the From list shows every station of the line except
    ''' the one with the highest number, since no trip can start there. For example, stations 1, 2
    ''' and 3 show 1 and 2. Other lines show only their lowest-numbered station. That branch needs
    ''' the line to have at least one station.
    ''' </summary>
    Private Sub FilterTransportStationFromView()
        Dim transstation_NumberTo As Integer

        If CType(Me.cbTransline_Name.SelectedItem, System.Data.DataRowView)("transline_UseStageCont") = True Then
            Me.TransportStationFromView.Sort = "transstation_Number ASC"
            Me.TransportStationFromView.RowFilter = "transstation_transline_UniId=" & Me.cbTransline_Name.SelectedValue
            If Me.TransportStationFromView.Count > 0 Then
                transstation_NumberTo = Me.TransportStationFromView(Me.TransportStationFromView.Count - 1)("transstation_Number")
                ' The highest number is read after the ascending sort, as the last row of the
                ' view.
                Me.TransportStationFromView.RowFilter = Me.TransportStationFromView.RowFilter & " AND transstation_Number<>" & transstation_NumberTo
            End If

        Else

            Me.TransportStationFromView.Sort = "transstation_Number ASC"
            Me.TransportStationFromView.RowFilter = "transstation_transline_UniId=" & Me.cbTransline_Name.SelectedValue
            ' The view's first row after the ascending sort is the lowest-numbered station.
            Me.TransportStationFromView.RowFilter = Me.TransportStationFromView.RowFilter & " AND transstation_UniId=" & Me.TransportStationFromView(0)("transstation_UniId")
        End If
        SelectFirstRow(cbTransstation_NameFrom) ' Mono

    End Sub

    ''' <summary>
    ''' For stage lines, the To list shows the stations numbered above the chosen From; with From 2
    ''' on stations 1 to 3, only 3 is left. Other lines show only the highest-numbered station,
    ''' taken first from a descending sort.
    ''' </summary>
    Private Sub FilterTransportStationToView()
        If Not Me.cbTransline_Name.SelectedItem Is Nothing Then

            If CType(Me.cbTransline_Name.SelectedItem, System.Data.DataRowView)("transline_UseStageCont") = True Then
                Me.TransportStationToView.Sort = "transstation_Number ASC"
                Me.TransportStationToView.RowFilter = "transstation_transline_UniId=" & Me.cbTransline_Name.SelectedValue
                If Me.TransportStationToView.Count > 0 Then
                    If Not Me.cbTransstation_NameFrom.SelectedItem Is Nothing Then
                        Me.TransportStationToView.RowFilter = Me.TransportStationToView.RowFilter & " AND transstation_Number>" & CType(Me.cbTransstation_NameFrom.SelectedItem, System.Data.DataRowView)("transstation_Number")
                    End If
                End If

            Else

                Me.TransportStationToView.Sort = "transstation_Number DESC"
                Me.TransportStationToView.RowFilter = "transstation_transline_UniId=" & Me.cbTransline_Name.SelectedValue
                Me.TransportStationToView.RowFilter = Me.TransportStationToView.RowFilter & " AND transstation_UniId=" & Me.TransportStationToView(0)("transstation_UniId")
            End If
            SelectFirstRow(cbTransstation_NameTo) ' Mono
        End If
    End Sub

    ''' <summary>
    ''' Limits contingents to the selected line, reloads istSeat for the contingent that is now
    ''' selected, and selects the last entry of the To view as it stands. An empty view sets the
    ''' index to -1 and clears the selection.
    ''' </summary>
    Private Sub FilterTransportContView()
        Me.TransportContView.RowFilter = "transcont_transline_UniId=" & CType(Me.cbTransline_Name.SelectedItem, System.Data.DataRowView)("transline_UniId")
        SelectFirstRow(cbTransCont) ' Mono
        Me.FillSeat()
        Me.cbTransstation_NameTo.SelectedIndex = Me.TransportStationToView.Count - 1
    End Sub

    ''' <summary>
    ''' Reads the passenger's name straight from the database rather than from
    ''' istReservationPassenger.
    ''' </summary>
    Private Function GetRespass_Name(ByVal respass_UniId As Integer) As String
        Dim sql As String
        sql = Me.SqlGetRespass_Name
        sql = sql.Replace("@respass_UniId", respass_UniId)
        Return CaltaVik.Globals.ExecuteScalar(sql, Me.Connection, False)
    End Function


    ''' <summary>
    ''' Detaches the upper tab and keeps it in tpBusSeatUpper for a single-deck type, and adds it
    ''' back for a double-deck type. When the tab count already fits, nothing happens.
    ''' </summary>
    Private Sub SetBusSeatUpperTabPageState()
        If Me.Bustype_UpperDeck = False AndAlso Me.tbBusSeat.TabPages.Count = 2 Then
            Me.tpBusSeatUpper = Me.tbBusSeat.TabPages.Item(1)
            Me.tbBusSeat.TabPages.RemoveAt(1)
        ElseIf Me.Bustype_UpperDeck = True AndAlso Me.tbBusSeat.TabPages.Count = 1 Then
            Me.tbBusSeat.TabPages.Add(Me.tpBusSeatUpper)
        End If
    End Sub

    ''' <summary>
    ''' Reloads both map tables for the current bus type. It has to run before FillBusSeat, which
    ''' reads these tables. The upper map is loaded only when the type has an upper deck and both
    ''' ids are nonzero.
    ''' </summary>
    Private Sub FillBusMap()
        Dim sql As String

        Me.SeatingDS.istBusMap.Rows.Clear()
        Me.SeatingDS.istBusMapUpper.Rows.Clear()

        sql = Me.SqlBusMap
        sql = sql.Replace("@bustype_UniId", Me.Bustype_UniId)
        Me.AddAssistantView(sql, Me.SeatingDS.istBusMap, 0, -1, -1, "--- Üres ---")

        If Me.Bustype_UpperDeck = True AndAlso Me.Bustype_UniId <> 0 AndAlso Me.Bustype_lower_UniId <> 0 Then
            sql = Me.SqlBusMap
            sql = sql.Replace("@bustype_UniId", Me.Bustype_lower_UniId)
            Me.AddAssistantView(sql, Me.SeatingDS.istBusMapUpper, 0, -1, -1, "--- Üres ---")
        End If
        ' Mono: the seat lists show the seats only when bound again.
        For Each List As ComboBox In New ComboBox() {cbBusmap_Name, cbUpperBusmap_Name}
            Dim Source As Object = List.DataSource, Display As String = List.DisplayMember, Value As String = List.ValueMember
            List.DataSource = Nothing
            List.DataSource = Source : List.DisplayMember = Display : List.ValueMember = Value
        Next
    End Sub

    ''' <summary>
    ''' Turns a clicked grid cell into a seat choice, but only while the form is in the Changing
    ''' state. The tab index picks which deck's label and id tables are read at the current cell.
    ''' </summary>
    Private Sub SetBusmapByDatagrid()
        Dim busmap_Name As String
        Dim busmap_UniId As Integer = 0

        If Me.FormState = CaltaVik.Enums.FormStates.Changing Then
            Select Case Me.tbBusSeat.SelectedIndex
                Case 0
                    If Not IsDBNull(Me.SeatingDS.Tables("busSeatId").Rows(Me.dgBusSeat.CurrentCell.RowNumber)(Me.dgBusSeat.CurrentCell.ColumnNumber)) AndAlso Not IsDBNull(Me.SeatingDS.Tables("busSeat").Rows(Me.dgBusSeat.CurrentCell.RowNumber)(Me.dgBusSeat.CurrentCell.ColumnNumber)) Then
                        busmap_UniId = Me.SeatingDS.Tables("busSeatId").Rows(Me.dgBusSeat.CurrentCell.RowNumber)(Me.dgBusSeat.CurrentCell.ColumnNumber)
                        busmap_Name = Me.SeatingDS.Tables("busSeat").Rows(Me.dgBusSeat.CurrentCell.RowNumber)(Me.dgBusSeat.CurrentCell.ColumnNumber)

                        ' Cells with no seat hold DBNull or an id of 0 and are ignored.
                        If busmap_UniId > 0 AndAlso busmap_Name <> "" Then
                            Me.cbBusmap_Name.SelectedValue = busmap_UniId
                            ' Setting SelectedValue fires SetPassengersSeat through the list's
                            ' handler only when the value changes. The explicit call also handles
                            ' a click on the seat that is already selected.
                            Me.SetPassengersSeat(cbBusmap_Name)
                        End If
                    End If

                Case 1
                    If Not IsDBNull(Me.SeatingDS.Tables("busSeatUpperId").Rows(Me.dgBusSeatUpper.CurrentCell.RowNumber)(Me.dgBusSeatUpper.CurrentCell.ColumnNumber)) AndAlso Not IsDBNull(Me.SeatingDS.Tables("busSeatUpper").Rows(Me.dgBusSeatUpper.CurrentCell.RowNumber)(Me.dgBusSeatUpper.CurrentCell.ColumnNumber)) Then
                        busmap_UniId = Me.SeatingDS.Tables("busSeatUpperId").Rows(Me.dgBusSeatUpper.CurrentCell.RowNumber)(Me.dgBusSeatUpper.CurrentCell.ColumnNumber)
                        busmap_Name = Me.SeatingDS.Tables("busSeatUpper").Rows(Me.dgBusSeatUpper.CurrentCell.RowNumber)(Me.dgBusSeatUpper.CurrentCell.ColumnNumber)

                        If busmap_UniId > 0 AndAlso busmap_Name <> "" Then
                            Me.cbUpperBusmap_Name.SelectedValue = busmap_UniId
                            Me.SetPassengersSeat(cbUpperBusmap_Name)
                        End If
                    End If
            End Select

        End If
    End Sub

    ''' <summary>
    ''' Runs the whole load in a fixed order. It builds the reservation and program rows and loads
    ''' passengers, then picks the mode from the detail contingents, then loads that mode's bus
    ''' types, maps and seats. Last it creates the four grid tables once and draws them. The grid
    ''' tables are added only when a mode was found.
    ''' </summary>
    Private Sub daldelorSeating__InitializeDataForm() Handles Me._InitializeDataForm

        Dim sql As String
        Dim drTransportCont As DataRow
        Dim drBusType As DataRow

        Me.isBusmapSelected = False

        ' These in-memory rows are added before any query, so the report and the bound controls
        ' have them from the start.
        Me.FillReservation()
        Me.FillProgram()

        Me.SetParentDataSource(Me.BusTypeDA, "bustype_UniId", "")

        sql = Me.SqlReservationPassenger
        sql = sql.Replace("@res_TechId", Me.res_TechId)
        Me.AddAssistantView(sql, Me.SeatingDS.istReservationPassenger, "", -1)

        sql = Me.SqlReservationDetailContByHeadcount
        sql = sql.Replace("@res_TechId", Me.res_TechId)
        Me.AddAssistantView(sql, Me.SeatingDS.istReservationDetailCont, "", -1)

        ' The mode is chosen by which query fills istReservationDetailCont first. Headcount is
        ' checked first, so a reservation with both kinds of rows is shown in headcount mode.
        Me.seatType = TSeatType.none

        If Me.SeatingDS.istReservationDetailCont.Rows.Count > 0 Then
            Me.seatType = TSeatType.headcount
        Else
            sql = Me.SqlReservationDetailContByTransport
            sql = sql.Replace("@res_TechId", Me.res_TechId)
            Me.AddAssistantView(sql, Me.SeatingDS.istReservationDetailCont, "", -1)

            If Me.SeatingDS.istReservationDetailCont.Rows.Count > 0 Then
                Me.seatType = TSeatType.transport
            End If
        End If


        If Me.SeatingDS.istReservationDetailCont.Rows.Count > 0 AndAlso Me.seatType = TSeatType.headcount Then

            sql = Me.SqlHeadcountCont
            sql = sql.Replace("@headcont_UniId", Me.Headcont_UniId)
            Me.AddAssistantView(sql, Me.SeatingDS.istHeadcountCont, "", -1)

            ' Without a headcount contingent row, no bus type or map is loaded, the grid sizes
            ' stay 0 and CreateBusMap builds nothing.
            If Me.SeatingDS.istHeadcountCont.Count > 0 Then
                sql = Me.SqlBusTypeByHeadCount
                sql = sql.Replace("@bustype_UniId", Me.Bustype_UniId)
                Me.AddAssistantView(sql, Me.SeatingDS.istBusType, "", -1)
                If Me.Bustype_UpperDeck = True AndAlso Me.Bustype_lower_UniId <> 0 Then
                    sql = Me.SqlBusTypeByHeadCount
                    ' The upper type is looked up by the lower type's bustype_lower_UniId, using
                    ' the same single-type query.
                    sql = sql.Replace("@bustype_UniId", Me.SeatingDS.istBusType.Rows(0)("bustype_lower_UniId"))
                    Me.AddAssistantView(sql, Me.SeatingDS.istBusTypeUpper, "", -1)
                End If

                sql = Me.SqlBusMap
                sql = sql.Replace("@bustype_UniId", Me.Bustype_UniId)
                Me.AddAssistantView(sql, Me.SeatingDS.istBusMap, 0, -1, -1, "--- Üres ---")

                If Me.Bustype_UpperDeck = True AndAlso Me.Bustype_UniId <> 0 AndAlso Me.Bustype_lower_UniId <> 0 Then
                    sql = Me.SqlBusMap
                    sql = sql.Replace("@bustype_UniId", Me.Bustype_lower_UniId)
                    Me.AddAssistantView(sql, Me.SeatingDS.istBusMapUpper, 0, -1, -1, "--- Üres ---")
                End If

            End If

            sql = Me.SqlProgram
            sql = sql.Replace("@headcont_UniId", Me.Headcont_UniId)
            Me.AddAssistantView(sql, Me.SeatingDS.istProgram, "", -1)

            sql = Me.SqlSeatByHeadCont
            sql = sql.Replace("@headcont_UniId", Me.Headcont_UniId)
            Me.AddAssistantView(sql, Me.SeatingDS.istSeat, "", -1)

        ElseIf Me.SeatingDS.istReservationDetailCont.Rows.Count > 0 AndAlso Me.seatType = TSeatType.transport Then

            sql = Me.SqlTransportCont
            sql = sql.Replace("@res_TechId", Me.res_TechId)
            Me.AddAssistantView(sql, Me.SeatingDS.istTransportCont, "", -1)

            ' Bus types are loaded once per contingent of the reservation, so the bus-type list
            ' offers every type used on its trips.
            For Each drTransportCont In Me.SeatingDS.istTransportCont
                sql = Me.SqlBusTypeByTransport
                sql = sql.Replace("@transcont_UniId", drTransportCont("transcont_UniId"))
                Me.AddAssistantView(sql, Me.SeatingDS.istBusType, "", -1)
            Next drTransportCont

            For Each drBusType In Me.SeatingDS.istBusType
                ' A row with bustype_lower_UniId set to DBNull is skipped, so its upper deck has
                ' no dimensions and no map.
                If drBusType("bustype_UpperDeck") = True AndAlso Not IsDBNull(drBusType("bustype_lower_UniId")) Then
                    sql = Me.SqlBusTypeByHeadCount
                    sql = sql.Replace("@bustype_UniId", drBusType("bustype_lower_UniId"))
                    Me.AddAssistantView(sql, Me.SeatingDS.istBusTypeUpper, "", -1)
                End If
            Next drBusType

            ' Transport mode loads maps through FillBusMap, which reads the bus type from the
            ' bus-type list rather than from a contingent row.
            Me.FillBusMap()

            sql = Me.SqlTranportLine
            sql = sql.Replace("@res_TechId", Me.res_TechId)
            Me.AddAssistantView(sql, Me.SeatingDS.istTransportLine, "", -1)

            sql = Me.SqlTransportStation
            sql = sql.Replace("@res_TechId", Me.res_TechId)
            Me.AddAssistantView(sql, Me.SeatingDS.istTransportStation, "", -1)

            ' FillSeat reads the selected contingent, so the contingent list must already hold a
            ' selection when this line runs.
            Me.FillSeat()
        End If

        If Me.seatType = TSeatType.headcount OrElse Me.seatType = TSeatType.transport Then
            ' Added once here; CreateBusMap clears and reshapes them later rather than recreating
            ' them.
            Me.SeatingDS.Tables.Add("busSeat")
            Me.SeatingDS.Tables.Add("busSeatUpper")
            Me.SeatingDS.Tables.Add("busSeatId")
            Me.SeatingDS.Tables.Add("busSeatUpperId")


            ' The lists get a selection first because CreateBusMap and the steps after it read
            ' their selected values.
            SelectFirstRow(cbBusType_Name, cbTransline_Name, cbTransCont, cbTransstation_NameFrom, cbTransstation_NameTo) ' Mono
            Me.CreateBusMap()
            Me.FillBusSeat()

            ' Accepting here makes the first drawn grid the baseline for later redraws.
            Me.PutPassengersOnSeats(True)
            Me.SetNaviButtons(False, False, True, False, False, True, True)
            Me.SelectBusmap_Name()
            Me.SelectUpperBusmap_Name()

            Me.SetBusSeatUpperTabPageState()

        End If
    End Sub

    ''' <summary>
    ''' Points all four adapter commands at the caller's transaction, so the seat changes commit or
    ''' roll back together with the rest of the save. Only istSeat is written: added rows are
    ''' inserted, modified rows updated and deleted rows deleted.
    ''' </summary>
    Private Sub daldelorSeating__Save(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.SaveEventArg) Handles Me._Save
        Me.SeatingDA.SelectCommand.Transaction = e.Transaction
        Me.SeatingDA.UpdateCommand.Transaction = e.Transaction
        Me.SeatingDA.InsertCommand.Transaction = e.Transaction
        Me.SeatingDA.DeleteCommand.Transaction = e.Transaction
        Me.SeatingDA.Update(Me.SeatingDS.istSeat)
    End Sub

    ''' <summary>
    ''' RejectChanges returns istSeat to its last accepted state. Added rows disappear and deleted
    ''' or changed rows come back. The grids are then rewritten from the restored rows.
    ''' </summary>
    Private Sub daldelorSeating__Canceled() Handles Me._Canceled
        Me.SeatingDS.istSeat.RejectChanges()
        Me.FillBusSeat()
        Me.PutPassengersOnSeats(False)
    End Sub

    ''' <summary>
    ''' On load, limits the lines to the selected bus type, redraws in transport mode, and refilters
    ''' contingents and stations when a line is selected.
    ''' </summary>
    Private Sub daldelorSeating_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Not Me.cbBusType_Name.SelectedItem Is Nothing Then
            Me.TransportLineView.RowFilter = "transcont_bustype_UniId=" & Me.cbBusType_Name.SelectedValue
        End If
        Me.SetTbBusSeatState()
        If Not Me.cbTransline_Name.SelectedItem Is Nothing Then
            Me.FilterTransportContView()
            Me.FilterTransportStationFromView()
            Me.FilterTransportStationToView()
            Me.SelectBusmap_Name()
            Me.SelectUpperBusmap_Name()
        End If
    End Sub

    ''' <summary>
    ''' A chosen passenger enables the seat list only in the Changing state and hides map entries
    ''' with an empty label. Passenger 0 while changing disables the list and leaves only entries
    ''' with id 0, so no seat can be given to nobody.
    ''' </summary>
    Private Sub cbRespass_Name_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbRespass_Name.SelectedValueChanged
        If Me.cbRespass_Name.SelectedValue <> 0 Then
            Me.cbBusmap_Name.Enabled = Me.FormState = CaltaVik.Enums.FormStates.Changing
            Me.BusMapView.RowFilter = "busmap_Name<>''"
            Me.SelectBusmap_Name()
            Me.SelectUpperBusmap_Name()

        ElseIf Me.FormState = CaltaVik.Enums.FormStates.Changing AndAlso Me.cbRespass_Name.SelectedValue <= 0 Then
            Me.cbBusmap_Name.Enabled = False
            Me.BusMapView.RowFilter = "busmap_Name<>'' AND busmap_UniId=0"

        End If
    End Sub

    ''' <summary>
    ''' Both seat lists route to SetPassengersSeat, whose guard stops the changes it makes to the
    ''' lists from coming back into it.
    ''' </summary>
    Private Sub cbBusmap_Name_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbBusmap_Name.SelectedValueChanged
        Me.SetPassengersSeat(cbBusmap_Name)
    End Sub

    Private Sub cbUpperBusmap_Name_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbUpperBusmap_Name.SelectedValueChanged
        Me.SetPassengersSeat(cbUpperBusmap_Name)
    End Sub


    Private Sub tbBusSeat_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbBusSeat.SelectedIndexChanged
    End Sub

    ''' <summary>
    ''' The print tables are rebuilt from the current grids before each print, so unsaved seat edits
    ''' appear in the report.
    ''' </summary>
    Private Sub daldelorSeating__Print(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.PrintEventArg) Handles Me._Print
        Me.ProduceDataForReport()
        Me.Print(e)
    End Sub

    ''' <summary>
    ''' A new bus type needs a full redraw: maps, grid shape, labels, occupants, list sync and tab
    ''' state. After that the lines are limited to this type. When a line is still selected,
    ''' contingents and stations are refiltered and SetTbBusSeatState redraws again.
    ''' </summary>
    Private Sub cbBusType_Name_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbBusType_Name.SelectedValueChanged

        If Not Me.cbBusType_Name.SelectedItem Is Nothing Then
            Me.FillBusMap()
            Me.CreateBusMap()
            Me.FillBusSeat()
            Me.PutPassengersOnSeats(True)
            Me.SelectBusmap_Name()
            Me.SelectUpperBusmap_Name()
            Me.SetBusSeatUpperTabPageState()

            Me.TransportLineView.RowFilter = "transcont_bustype_UniId=" & Me.cbBusType_Name.SelectedValue

            If Not Me.cbTransline_Name.SelectedItem Is Nothing Then

                Me.FilterTransportContView()
                Me.FilterTransportStationFromView()
                Me.FilterTransportStationToView()

                Me.SetTbBusSeatState()
            End If

        End If
    End Sub

    ''' <summary>
    ''' Changing line reloads contingents and seats, refilters both station lists and redraws the
    ''' seat grid.
    ''' </summary>
    Private Sub cbTransline_Name_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbTransline_Name.SelectedValueChanged

        If Not Me.cbTransline_Name.SelectedItem Is Nothing Then
            Me.FilterTransportContView()
            Me.FilterTransportStationFromView()
            Me.FilterTransportStationToView()
            Me.SetTbBusSeatState()
        End If

    End Sub

    Private Sub cbTransstation_NameTo_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbTransstation_NameTo.SelectedValueChanged
        Me.SetTbBusSeatState()

    End Sub

    ''' <summary>
    ''' The To list depends on the From station, so it is refiltered before the redraw.
    ''' </summary>
    Private Sub cbTransstation_NameFrom_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbTransstation_NameFrom.SelectedValueChanged
        Me.FilterTransportStationToView()
        Me.SetTbBusSeatState()
    End Sub

    ''' <summary>
    ''' In headcount mode the transport lists do not apply, so they are disabled again on every form
    ''' state change.
    ''' </summary>
    Private Sub daldelorSeating__FormStateChanged(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.FormStateChangedEventArg) Handles Me._FormStateChanged
        If seatType = TSeatType.headcount Then
            Me.cbTransline_Name.Enabled = False
            Me.cbTransstation_NameFrom.Enabled = False
            Me.cbTransstation_NameTo.Enabled = False
            Me.cbTransCont.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Redraws on every activation in transport mode. The grids are built from istSeat, so seat
    ''' edits not yet saved reappear.
    ''' </summary>
    Private Sub daldelorSeating_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        Me.SetTbBusSeatState()
    End Sub

    ''' <summary>
    ''' Refilters the To stations and redraws. istSeat is not reloaded here; FillSeat runs from
    ''' FilterTransportContView.
    ''' </summary>
    Private Sub cbTransCont_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbTransCont.SelectedValueChanged
        Me.FilterTransportStationToView()
        Me.SetTbBusSeatState()
    End Sub

    ''' <summary>
    ''' Both grids share SetBusmapByDatagrid, which reads the current tab to know which deck was
    ''' clicked.
    ''' </summary>
    Private Sub dgBusSeat_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgBusSeat.CurrentCellChanged
        Me.SetBusmapByDatagrid()
    End Sub

    Private Sub dgBusSeatUpper_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgBusSeatUpper.CurrentCellChanged
        Me.SetBusmapByDatagrid()
    End Sub
End Class
