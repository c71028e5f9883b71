' Connects a service-selection form to a reservation's dataset and keeps the form's filtered
' views, day counts and detail grid consistent while the user edits. ChangeDataSource points every
' view at the reservation's tables and adopts its dataset. InitForm must run after it, because
' InitForm reads that dataset and builds the currency managers the filters depend on.
' SetServPriceViewFilter narrows the price and rule views to the base service under ProgServCM.
' ActivateResDetGridColumns decides which detail cells are editable. ValidateResDetGridColumns
' checks the cell recorded by its previous call against room and headcount contingents, then
' records the new current cell.
Option Strict Off
Option Explicit On 
Imports System.Data.SqlClient
Imports C1.Win.C1Command

Partial Public Class daldelorService
    Inherits CaltaVik.DataForm


    ''' <summary>
    ''' RowNumber and ColumnNumber hold the grid cell that ValidateResDetGridColumns checks on its
    ''' next call; that method overwrites them with the current cell at its end.
    ''' </summary>
    Private RowNumber As Integer
    Private ColumnNumber As Integer
    ''' <summary>
    ''' Loaded once in InitForm from the istCenter row whose center_SysActive is 1.
    ''' </summary>
    Private TransDayDiff As Int16
    ''' <summary>
    ''' The tour operator's client_trag_UniId, set in InitForm from the client row matching the
    ''' selected tour operator.
    ''' </summary>
    Private trag_UniId_TO As Integer

    ''' <summary>
    ''' ProgramServiceView lists only base-rule rows, and its currency manager ProgServCM is the row
    ''' the other service views are filtered against.
    ''' </summary>
    Friend WithEvents ProgramServiceView As System.Data.DataView
    Friend WithEvents ServicePriceView As System.Data.DataView
    Friend WithEvents ResDetGrid As System.Windows.Forms.DataGrid

#Region " Form Acess functions"

    ''' <summary>
    ''' Points each view at the given reservation's tables, so this form and the reservation edit
    ''' the same rows. InitForm depends on this having run first.
    ''' </summary>
    Private Sub ChangeDataSource(ByVal Reservation As daldelorReservation)

        ' The trailing (0) throws if no istProgram row has the reservation's program id.
        Me.ProgramRow = Reservation.ReservationDS.istProgram.Select("prog_UniId = " & _
            Reservation.ParentTableCM.Current("res_program_UniId").ToString)(0)


        ' ServicePriceView and ServiceRuleView read the same table unfiltered until
        ' SetServPriceViewFilter narrows them to the current base row.
        Me.ProgramServiceView.Table = Reservation.ReservationDS.istProgramService
        Me.ProgramServiceView.RowFilter = "(servrule_UniId = 1)"
        Me.ProgramServiceView.Sort = "servrule_UniId, servprice_DateFrom, servprice_DateTo"

        Me.ServicePriceView.Table = Reservation.ReservationDS.istProgramService
        Me.ServicePriceView.RowFilter = ""
        Me.ServicePriceView.Sort = "servrule_UniId, servprice_DateFrom, servprice_DateTo"

        Me.DateIntervalView.Table = Reservation.ReservationDS.istDateInterval
        Me.DateIntervalView.RowFilter = ""
        Me.DateIntervalView.Sort = ""

        Me.ServiceRuleView.Table = Reservation.ReservationDS.istProgramService
        Me.ServiceRuleView.RowFilter = ""
        Me.ServiceRuleView.Sort = "servrule_UniId, servprice_DateFrom, servprice_DateTo"

        Me.ChoosedServicesView.Table = Reservation.ReservationDS.istProgramService
        Me.ChoosedServicesView.RowFilter = "Selected = 1"
        Me.ChoosedServicesView.Sort = ""

        Me.ReservationDetailView.Table = Reservation.ReservationDS.istReservationDetail
        ' Both detail views hide rows whose progserv id is 0 and sort by turn name, so grid row
        ' indexes follow resturn_Name order.
        Me.ReservationDetailView.RowFilter = "resdet_progserv_UniId <> 0"
        Me.ReservationDetailView.Sort = "resturn_Name"

        Me.TurnServiceView.Table = Reservation.ReservationDS.istReservationDetail
        Me.TurnServiceView.RowFilter = "resdet_progserv_UniId <> 0"
        Me.TurnServiceView.Sort = "resturn_Name"

        Me.TransStageView.Table = Reservation.ReservationDS.isvTransportCont
        Me.TransStageView.RowFilter = ""
        Me.TransStageView.Sort = "Jaratszam, Indulas, transstage_Number"

        Me.ResTurnView.Table = Reservation.ReservationDS.istReservationTurn
        Me.ResTurnView.RowFilter = ""
        Me.ResTurnView.Sort = ""

        ' The form's own dataset is disposed only after every view points at the reservation's
        ' tables; the reservation's dataset then replaces it.
        Me.ReservationDS.Dispose()
        Me.ReservationDS = Reservation.ReservationDS
        Me.Reservation = Reservation
        Me.miteniaComm = Reservation.MiteniaComm
    End Sub

    ''' <summary>
    ''' The currency managers are built before SetServPriceViewFilter because that method reads
    ''' ProgServCM.
    ''' </summary>
    Private Sub InitForm()

        ' The trailing (0) throws if no istClient row carries the selected tour operator's TechId.
        Me.trag_UniId_TO = CType(ReservationDS.istClient.Select("client_TechId = " & _
            Me.Reservation.res_client_TechId_TourOperator.SelectedValue.ToString)(0).Item("client_trag_UniId"), Integer)

        Me.ProgServCM = CType(Me.BindingContext(Me.ProgramServiceView), CurrencyManager)
        Me.ResDetCM = CType(Me.BindingContext(Me.ReservationDetailView), CurrencyManager)
        Me.ResTurnCM = CType(Me.BindingContext(Me.ResTurnView), CurrencyManager)

        Me.SetServPriceViewFilter()

        Me.TransDayDiff = CaltaVik.Globals.ExecuteScalar("SELECT center_TransDayDiff FROM istCenter WHERE center_SysActive = 1", Nothing, False)

        Me.res_OnlyTransport.Checked = CType(Me.Reservation.ParentTableCM.Current("res_OnlyTransport"), Boolean)

        Me.ActivateSearchPanel()

        ' Interval 0 makes GetDateTo use the explicit search end date.
        Me.search_DateInterval.SelectedValue = 0
        Me.ControlTurnButtons()
    End Sub

    ''' <summary>
    ''' Gives an inclusive day count: the 3rd to the 5th is 2 days apart plus 1, so 3. An end date
    ''' before the start is first moved to the start, giving 1. A null date on either side shows 0.
    ''' </summary>
    Private Sub SetSearchDays()
        If IsDBNull(Me.search_DateFrom.Value) Or IsDBNull(Me.search_DateTo.Value) Then
            Me.search_Days.Text = "0"
            Exit Sub
        End If
        If Me.search_DateTo.Value < Me.search_DateFrom.Value Then Me.search_DateTo.Value = Me.search_DateFrom.Value
        Me.search_Days.Text = CType(Me.search_DateTo.Value, Date).Subtract(CType(Me.search_DateFrom.Value, Date)).Days + 1
    End Sub

    ''' <summary>
    ''' Same inclusive count and same end-date correction as SetSearchDays, applied to the turn's
    ''' date pickers.
    ''' </summary>
    Private Sub SetResTurnDays()
        If IsDBNull(Me.resturn_DateFrom.Value) Or IsDBNull(Me.resturn_DateTo.Value) Then
            Me.resturn_Days.Text = "0"
            Exit Sub
        End If
        If Me.resturn_DateTo.Value < Me.resturn_DateFrom.Value Then Me.resturn_DateTo.Value = Me.resturn_DateFrom.Value
        Me.resturn_Days.Text = CType(Me.resturn_DateTo.Value, Date).Subtract(CType(Me.resturn_DateFrom.Value, Date)).Days + 1
    End Sub

    ''' <summary>
    ''' Inverts whatever the checkbox currently shows rather than setting a fixed value.
    ''' </summary>
    Private Sub SetResOnlyTransportValue()

        Me.res_OnlyTransport.Checked = Not Me.res_OnlyTransport.Checked

    End Sub

#End Region

#Region " DateInterval functions"

    ''' <summary>
    ''' With interval 0 the end date comes from search_DateTo; otherwise it is the start date plus
    ''' that many days, e.g. a start on the 10th with interval 7 returns the 17th.
    ''' </summary>
    Private Function GetDateTo() As Date
        If Me.search_DateInterval.SelectedValue = 0 Then
            Return CType(Me.search_DateTo.Value, Date)
        Else
            Return DateAdd(DateInterval.Day, CType(Me.search_DateInterval.SelectedValue, Double), CType(Me.search_DateFrom.Value, Date))
        End If
    End Function

#End Region

#Region " Datasource depending functions"

    ''' <summary>
    ''' The price view keeps non-type-5 rules of the same progserv. Non-base rules must have a price
    ''' period covering the base row's period, and base rows must match that period exactly. For
    ''' example, a base row priced 1–30 June admits a supplement priced 1 May–31 August, but not one
    ''' starting 10 June. The rule view keeps only the type-5 rules of that progserv.
    ''' </summary>
    Private Sub SetServPriceViewFilter()
        ' With no base services the filters stay as ChangeDataSource left them. Mono tells of the reset list while it
        ' has rows but no position yet (-1); the filters are set on the position that it takes next.
        If Me.ProgServCM.Position >= 0 Then
            Me.ServicePriceView.RowFilter = "servrule_servruletype_UniId <> 5 AND progserv_UniId = " & Me.ProgServCM.Current("progserv_UniId").ToString & _
                " AND ((servrule_UniId <> 1 AND servprice_DateFrom <= " & CaltaVik.Globals.Date2SqlStr(Me.ProgServCM.Current("servprice_DateFrom")) & _
                " AND servprice_DateTo >= " & CaltaVik.Globals.Date2SqlStr(Me.ProgServCM.Current("servprice_DateTo")) & _
                ") OR (servrule_UniId = 1 AND servprice_DateFrom = " & CaltaVik.Globals.Date2SqlStr(Me.ProgServCM.Current("servprice_DateFrom")) & _
                " AND servprice_DateTo = " & CaltaVik.Globals.Date2SqlStr(Me.ProgServCM.Current("servprice_DateTo")) & "))"
            Me.ServiceRuleView.RowFilter = "servrule_servruletype_UniId = 5 AND progserv_UniId = " & Me.ProgServCM.Current("progserv_UniId").ToString

            ' Undoes every uncommitted edit in istProgramService, including Selected marks, each
            ' time the filters are reset from a valid position.
            Me.ReservationDS.istProgramService.RejectChanges()
        End If
    End Sub

    ''' <summary>
    ''' True when the detail row belongs to the turn under ResTurnCM; the comparison is late-bound
    ''' under Option Strict Off.
    ''' </summary>
    Private Function IsTurnService(ByVal ResDetRow As ReservationDS.istReservationDetailRow) As Boolean
        Return ResDetRow.resdet_resturn_UniId = Me.ResTurnCM.Current("resturn_UniId")
    End Function

    ''' <summary>
    ''' Rule for grid column 2, the room count: a base rule, a room type, and unit type 3, 5, 6 or
    ''' 8.
    ''' </summary>
    Private Function ActivateAccomContColumn(ByVal ResDetRow As ReservationDS.istReservationDetailRow) As Boolean
        Return ResDetRow.servrule_UniId = 1 And _
        ResDetRow.resdet_accomroomtype_UniId > 0 And _
            (ResDetRow.resdet_unittype_UniId = 3 Or ResDetRow.resdet_unittype_UniId = 5 Or ResDetRow.resdet_unittype_UniId = 6 Or ResDetRow.resdet_unittype_UniId = 8)
    End Function

    ''' <summary>
    ''' Grid column 3, the person count, is editable except for rows with a room type and unit type
    ''' 6 or 8.
    ''' </summary>
    Private Function ActivateAmountColumn(ByVal ResDetRow As ReservationDS.istReservationDetailRow) As Boolean
        Return Not (ResDetRow.resdet_accomroomtype_UniId > 0 And (ResDetRow.resdet_unittype_UniId = 6 Or ResDetRow.resdet_unittype_UniId = 8))
    End Function

    ''' <summary>
    ''' Grid column 4, the amount, is editable only for rows without a room type and with unit type
    ''' 3, 4, 6 or 7.
    ''' </summary>
    Private Function ActivateUnitColumn(ByVal ResDetRow As ReservationDS.istReservationDetailRow) As Boolean
        Return ResDetRow.resdet_accomroomtype_UniId = 0 And _
            (ResDetRow.resdet_unittype_UniId = 4 Or ResDetRow.resdet_unittype_UniId = 7 Or ResDetRow.resdet_unittype_UniId = 3 Or ResDetRow.resdet_unittype_UniId = 6)
    End Function

    ''' <summary>
    ''' Acts only while the form title is "Szolgáltatások". Without an argument it uses the grid's
    ''' current row and returns on an empty view. Each of columns 2–4 becomes editable only when its
    ''' rule allows and the row belongs to the current turn; otherwise it is set read-only.
    ''' </summary>
    Private Sub ActivateResDetGridColumns(Optional ByVal ResDetRow As ReservationDS.istReservationDetailRow = Nothing)
        If Me.Text = "Szolgáltatások" Then
            If ResDetRow Is Nothing Then
                If Me.ResDetCM.Count <= 0 Then Exit Sub
                ResDetRow = CType(CType(Me.ResDetCM.Current, DataRowView).Row, ReservationDS.istReservationDetailRow)
            End If

            If ActivateAccomContColumn(ResDetRow) Then
                Me.ResDetGrid.TableStyles(0).GridColumnStyles(2).ReadOnly = Not IsTurnService(ResDetRow)
            Else
                Me.ResDetGrid.TableStyles(0).GridColumnStyles(2).ReadOnly = True
            End If

            If ActivateAmountColumn(ResDetRow) Then
                Me.ResDetGrid.TableStyles(0).GridColumnStyles(3).ReadOnly = Not _
                    IsTurnService(ResDetRow)
            Else
                Me.ResDetGrid.TableStyles(0).GridColumnStyles(3).ReadOnly = True
            End If

            If ActivateUnitColumn(ResDetRow) Then
                Me.ResDetGrid.TableStyles(0).GridColumnStyles(4).ReadOnly = Not IsTurnService(ResDetRow)
            Else
                Me.ResDetGrid.TableStyles(0).GridColumnStyles(4).ReadOnly = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Returns True for a non-zero integer and False for non-numeric text. "0" falls through to the
    ''' function's default of False. Exceptions other than InvalidCastException are not caught.
    ''' </summary>
    Private Function IsAccomCont(ByVal accomcont_Free As String) As Boolean
        Try
            If CType(accomcont_Free, Integer) <> 0 Then
                Return True
            End If
        Catch E As InvalidCastException
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Clamps the value last edited in columns 2, 3 or 4 and updates the linked contingent rows.
    ''' When rooms, persons or amount change, it recomputes resdet_PriceSum.
    ''' </summary>
    Private Sub ValidateResDetGridColumns()
        Dim PriceMod As Boolean = False
        ' RowNumber and ColumnNumber still hold the cell being left, so this checks the previous
        ' edit. If that row is gone from the view, nothing is checked.
        If Me.ReservationDetailView.Count > Me.RowNumber Then
            ' GetBaseService may return Nothing; the room check then falls back to a cap of 100,
            ' and the person checks are skipped.
            Dim ProgServRow As ReservationDS.istProgramServiceRow = GetBaseService(CType(Me.ReservationDetailView.Item(Me.RowNumber).Row, ReservationDS.istReservationDetailRow))
            Dim ResDetRow As ReservationDS.istReservationDetailRow = CType(Me.ReservationDetailView.Item(Me.RowNumber).Row, ReservationDS.istReservationDetailRow)
            If Me.ColumnNumber = 2 And IsTurnService(ResDetRow) And ActivateAccomContColumn(ResDetRow) Then
                'Foglalatlan ágyak
                If ResDetRow.resdet_Room < 1 Then
                    ResDetRow.resdet_Room = 1
                Else
                    If Not ProgServRow Is Nothing AndAlso ProgServRow.accomcont_Free <> "-" Then
                        Dim ReservedBeds As Integer = 0
                        Dim ReservedPersons As Int16 = 0
                        ' For a row already saved, the rooms held in its original version count
                        ' toward the limit, since those are already booked.
                        If ResDetRow.resdet_UniId > 0 Then
                            ReservedBeds = CType(Me.ReservationDetailView.Item(Me.RowNumber).Row("resdet_room", DataRowVersion.Original), Integer)
                            ReservedPersons = CType(Me.ReservationDetailView.Item(Me.RowNumber).Row("resdet_Person", DataRowVersion.Original), Int16)
                        End If
                        Dim Free As Int16 = 0
                        Dim Unlimited As Boolean = False
                        Try
                            ' A numeric accomcont_Free is used directly. For "I", GetAccomCont is
                            ' asked about the row's dates and room type; its answer is parsed only
                            ' when it holds neither "X" nor "L", and an "L" marks it unlimited.
                            ' Any other non-numeric value leaves Free at 0, so the cap becomes the
                            ' row's original room count.
                            Free = CType(ProgServRow.accomcont_Free, Integer)
                        Catch ex As InvalidCastException
                            If ProgServRow.accomcont_Free = "I" Then
                                Dim FreeString As String = CType(CaltaVik.Globals.ExecuteScalar("SELECT [dbo].[GetAccomCont] (" & CaltaVik.Globals.Date2SqlStr(ResDetRow.resdet_DateFrom) & "," & _
                                                    CaltaVik.Globals.Date2SqlStr(ResDetRow.resdet_DateTo) & ", " & _
                                                    ResDetRow.resdet_accomroomtype_UniId.ToString & ")", Nothing, False), String)

                                If FreeString.IndexOf("X") = -1 And FreeString.IndexOf("L") = -1 Then
                                    Free = CType(FreeString, Integer)
                                End If
                                Unlimited = FreeString.IndexOf("L") <> -1
                            End If
                        End Try
                        ' An "L" in accomcont_Free or in the function's result skips the room cap.
                        If ResDetRow.resdet_Room > (Free + ReservedBeds) And _
                            ProgServRow.accomcont_Free.IndexOf("L") = -1 And Not Unlimited Then
                            ' Example: Free 3 and 2 original rooms give a cap of 5, so an entry of
                            ' 6 becomes 5 and the cursor returns to the cell.
                            MsgBox(CaltaVik.Globals.GetMessage(407), MsgBoxStyle.Exclamation, "Foglalás")
                            ResDetRow.resdet_Room = Free + ReservedBeds
                            Me.ResDetGrid.CurrentCell = New DataGridCell(Me.RowNumber, Me.ColumnNumber)
                        End If
                    Else
                        ' With no base row, or a free value of "-", the only limit is 100 rooms.
                        If ResDetRow.resdet_Room > 100 Then
                            ResDetRow.resdet_Room = 100
                        End If
                    End If
                End If
                'Beállítjuk a férőhelyet
                If ResDetRow.unittype_Unit Then
                    ' For unit-priced rows the person count follows the room count, which also
                    ' triggers the price recompute.
                    ResDetRow.resdet_Person = ResDetRow.resdet_Room
                    PriceMod = True
                End If

                ' Loads the contingent days from resdet_DateFrom up to, but not including,
                ' resdet_DateTo for the room type, with free computed as amount minus booked.
                Dim AccomContTable As DataTable = CaltaVik.Globals.ExecuteReader("SELECT accomcont_UniId, accomcont_Date, accomcont_Deleted, accomcont_IsRequest, accomcont_IsCont, accomcont_Amount - accomcont_Booked AS accomcont_Free, accomcont_DateGuarantee, accomcont_Guarantee FROM istAccomodationCont WHERE accomcont_SysActive = 1 AND accomcont_Date >= " & CaltaVik.Globals.Date2SqlStr(ResDetRow.resdet_DateFrom) & " AND accomcont_Date < " & _
                    CaltaVik.Globals.Date2SqlStr(ResDetRow.resdet_DateTo) & " AND accomcont_accomroomtype_UniId = " & ResDetRow.resdet_accomroomtype_UniId.ToString, Nothing, Nothing, False, Nothing, -1)
                'Szállás kontingens árhoz
                Dim ResDetContRows As DataRow() = Me.ReservationDS.istReservationDetailCont.Select("resdetcont_accomcont_UniId > 0 AND resdetcont_resdet_UniId = " & ResDetRow.resdet_UniId.ToString)
                For Each ResDetContRow As ReservationDS.istReservationDetailContRow In ResDetContRows
                    ' The trailing (0) throws if a linked contingent is not among the loaded days.
                    Dim AccomContRow As DataRow = AccomContTable.Select("accomcont_UniId = " & ResDetContRow.resdetcont_accomcont_UniId.ToString)(0)
                    'ár és foglalás mód
                    If ((AccomContRow("accomcont_IsCont") And AccomContRow("accomcont_IsRequest")) And (ResDetRow.resdet_Room > AccomContRow("accomcont_Free"))) And _
                        (Not AccomContRow("accomcont_Guarantee") OrElse (CType(AccomContRow("accomcont_Guarantee"), Boolean) AndAlso AccomContRow("accomcont_DateGuarantee") > Me.Reservation.ParentTableCM.Current("res_BookingDate"))) Then
                        ResDetContRow.resdetcont_Amount = AccomContRow("accomcont_Free")
                        ResDetContRow.resdetcont_Request = ResDetRow.resdet_Room - AccomContRow("accomcont_Free") - ResDetContRow.resdetcont_Requested
                        ResDetContRow.accomcont_Deleted = AccomContRow("accomcont_Deleted")
                    ElseIf (AccomContRow("accomcont_IsCont") And (Not AccomContRow("accomcont_Guarantee") OrElse (CType(AccomContRow("accomcont_Guarantee"), Boolean) AndAlso AccomContRow("accomcont_DateGuarantee") > Me.Reservation.ParentTableCM.Current("res_BookingDate")))) Then
                        'ha csak szerz válaszotott, de nincs elégséges hely, garancia mód esetén
                        ResDetContRow.resdetcont_Amount = ResDetRow.resdet_Room
                        ResDetContRow.resdetcont_Request = 0
                        ResDetContRow.accomcont_Deleted = 0
                    ElseIf AccomContRow("accomcont_IsRequest") Then
                        ResDetContRow.resdetcont_Amount = 0
                        ResDetContRow.resdetcont_Request = ResDetRow.resdet_Room - ResDetContRow.resdetcont_Requested
                        ResDetContRow.accomcont_Deleted = AccomContRow("accomcont_Deleted")
                    End If
                Next
            End If
            ' Persons are checked when column 2 was edited on a per-person unit, or when column 3
            ' was edited while editable; both cases require the row to belong to the current turn.
            If (Me.ColumnNumber = 2 And IsTurnService(ResDetRow) And ActivateAccomContColumn(ResDetRow) And ResDetRow.unittype_Person) Or (Me.ColumnNumber = 3 And IsTurnService(ResDetRow) And ActivateAmountColumn(ResDetRow)) Then
                'Foglalatlan ágyak
                If ResDetRow.resdet_Person < 1 Then
                    ResDetRow.resdet_Person = 1
                Else
                    If Not ProgServRow Is Nothing Then
                        If ResDetRow.unittype_Person And ProgServRow.accomroomtype_UniId > 0 And (ResDetRow.servrule_UniId = 1 Or ResDetRow.servrule_MainBed Or ResDetRow.servrule_ExtraBed) Then
                            ' GetFreeBed's result is the upper limit for persons on bed-based rows
                            ' with a room type.
                            Dim FreeBed As Int16 = CType(Me.GetFreeBed(CType(Me.ReservationDetailView.Item(Me.RowNumber).Row, ReservationDS.istReservationDetailRow), ProgServRow), Int16)

                            If ResDetRow.resdet_Person > FreeBed Then
                                MsgBox(CaltaVik.Globals.GetMessage(406), MsgBoxStyle.Exclamation, "Foglalás")
                                ResDetRow.resdet_Person = FreeBed
                                Me.ResDetGrid.CurrentCell = New DataGridCell(Me.RowNumber, Me.ColumnNumber)
                            End If
                        End If
                        'Fejkvóta produktum módosítással módosítja a fő létszámot is
                        If (ResDetRow.servrule_UniId = 1 Or ResDetRow.servrule_MainBed Or ResDetRow.servrule_ExtraBed) And ResDetRow.unittype_Person And ProgServRow.headcont_UniId > 0 Then
                            Dim ReservedPersons As Int16 = 0
                            If ResDetRow.resdet_UniId > 0 Then
                                ReservedPersons = CType(Me.ReservationDetailView.Item(Me.RowNumber).Row("resdet_Person", DataRowVersion.Original), Int16)
                            End If

                            ' A headcount_Free of "I" skips this check. Example: 2 original
                            ' persons, 3 free and an entry of 7 means 5 new places against 3 free,
                            ' so persons become 5.
                            If ProgServRow.headcount_Free <> "I" AndAlso CType(ProgServRow.headcount_Free, Integer) < CType(ResDetRow.resdet_Person - ReservedPersons, Integer) Then
                                MsgBox(CaltaVik.Globals.GetMessage(499), MsgBoxStyle.Exclamation, "Foglalás")
                                ResDetRow.resdet_Person = ReservedPersons + CType(ProgServRow.headcount_Free, Double)
                                Me.ResDetGrid.CurrentCell = New DataGridCell(Me.RowNumber, Me.ColumnNumber)
                            End If

                            ' Every headcount contingent row linked to this detail takes the new
                            ' person count.
                            For Each ResDetContRow As ReservationDS.istReservationDetailContRow In Me.ReservationDS.istReservationDetailCont.Select("resdetcont_headcont_UniId > 0 AND resdetcont_resdet_UniId = " & ResDetRow.resdet_UniId.ToString)
                                ResDetContRow.resdetcont_HeadCount = ResDetRow.resdet_Person
                            Next

                        End If
                    End If
                End If
                PriceMod = True
            End If
            'Beállítjuk a Darabszámot
            If Me.ColumnNumber = 4 Then
                ' A non-numeric amount or one below 1 becomes 1.
                If Not IsNumeric(ResDetRow.resdet_Amount) Or ResDetRow.resdet_Amount < 1 Then
                    ResDetRow.resdet_Amount = 1
                End If
                PriceMod = True
            End If

            If PriceMod Then
                ' Example: gross 100, discount 10, 2 persons and amount 3 give (100 − 10) × 2 × 3
                ' = 540.
                ResDetRow.resdet_PriceSum = (ResDetRow.resdet_PriceGross - ResDetRow.resdet_Discount) * ResDetRow.resdet_Person * ResDetRow.resdet_Amount
            End If

        End If
        ' Runs even when nothing was validated, so the next call always checks the cell that is
        ' current now.
        Me.RowNumber = Me.ResDetGrid.CurrentCell.RowNumber
        Me.ColumnNumber = Me.ResDetGrid.CurrentCell.ColumnNumber
    End Sub

#End Region


End Class
