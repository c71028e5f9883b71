Imports System.Data.SqlClient

''' <summary>
''' The reservation record. The main menu opens it by kind (1 own/interior, 2 taken from Mitenia,
''' 3 B2C, 4 B2B) on a new record; the passenger screen and the list form open one reservation by its
''' id. The search and booking screens fill a new reservation's header and detail rows here. Its lines,
''' contingent lines, turns, passengers and passenger turns are saved with it in one transaction.
''' </summary>
Partial Public Class daldelorReservation

    Private _ReservationKind As Integer
    Private _MiteniaComm As CaltaVik.MiteniaComm
    Private _ResDays As Integer

    ''' <summary>A new reservation of the given kind; the screen starts on a new record.</summary>
    Public Sub New(ByVal ReservationKind As Integer)
        MyBase.New()
        _ReservationKind = ReservationKind
        InitializeComponent()
        TableStartPosition = CaltaVik.Enums.StartPositions.NewRecord
    End Sub

    ''' <summary>One reservation by its key (the reservation list, the passenger screen).</summary>
    Public Sub New(ByVal res_UniId As Integer, ByVal FormType As CaltaVik.Enums.FormTypes)
        MyBase.New(res_UniId, FormType)
        InitializeComponent()
    End Sub

    ''' <summary>A stored procedure whose parameters take the columns of their names (Original_: the key as loaded).</summary>
    Private Shared Function SpCommand(ByVal Name As String, ByVal ParamArray Columns() As String) As SqlCommand
        Dim Cmd As New SqlCommand(Name)
        Cmd.CommandType = CommandType.StoredProcedure
        For Each c As String In Columns
            Dim p As New SqlParameter()
            p.ParameterName = "@" & c
            p.SourceColumn = c.Replace("Original_", "")
            If c.StartsWith("Original_") Then p.SourceVersion = DataRowVersion.Original
            Cmd.Parameters.Add(p)
        Next
        Return Cmd
    End Function

    ''' <summary>The select (by the parent's key), insert, update and delete procedures of one reservation table.</summary>
    Private Shared Sub SetAdapter(ByVal DA As SqlDataAdapter, ByVal Table As String, ByVal ParentKey As String, ByVal Key As String, ByVal ParamArray Columns() As String)
        DA.SelectCommand = SpCommand(Table & "SP_Select", ParentKey)
        DA.InsertCommand = SpCommand(Table & "SP_Insert", Columns)
        Dim UpdateColumns As New ArrayList(Columns)
        UpdateColumns.Add("Original_" & Key)
        DA.UpdateCommand = SpCommand(Table & "SP_Update", CType(UpdateColumns.ToArray(GetType(String)), String()))
        DA.DeleteCommand = SpCommand(Table & "SP_Delete", "Original_" & Key)
    End Sub

    Private Sub daldelorReservation__InitializeDataForm() Handles MyBase._InitializeDataForm
        AddHandler ReservationDS.istReservationDetail.TableClearing, AddressOf ReservationDetail_Clearing
        SetAdapter(ReservationDA, "istReservation", "res_UniId", "res_UniId", "res_client_TechId_TourOperator", "res_client_TechId_Sales", "res_curr_UniId", "res_client_TechId", "res_resstat_UniId", "res_restype_UniId", "res_program_UniId", "res_catalog_UniId", "res_transtype_UniId", "res_NumberSales", "res_PositionNumber", "res_DateFrom", "res_DateTo", "res_BookingDate", "res_ConditionalDate", "res_DeadlineDate", "res_Adult", "res_Child", "res_Infant", "res_Comment", "res_Price", "res_Margin", "res_Brokerage", "res_Discount", "res_VoucherPrinted", "res_ClientName", "res_ClientPostCode", "res_ClientCity", "res_ClientAddress", "res_ClientCountry_UniId", "res_ClientPhone", "res_ClientMail", "res_Program", "res_Accomodation", "res_ResellerAgent", "res_media_UniId", "res_StornoInsurance", "res_OnlyTransport", "res_StornoDate", "res_Penalty")
        ReservationDA.InsertCommand.Parameters.Add(New SqlParameter("@res_user_TechId", SqlDbType.Int, 4, "res_user_TechId"))
        ReservationDA.InsertCommand.Parameters.Add(New SqlParameter("@res_office_TechId", SqlDbType.Int, 4, "res_office_TechId"))
        ReservationDA.SelectCommand.Parameters("@res_UniId").Value = IIf(ID > 0, ID, -1)
        SetAdapter(ResDetDA, "istReservationDetail", "resdet_res_TechId", "resdet_UniId", "resdet_res_TechId", "resdet_progserv_UniId", "resdet_accom_UniId", "resdet_transgroup_UniId", "resdet_client_TechId", "resdet_unittype_UniId", "resdet_realizeservice_TechId", "resdet_Name", "resdet_ForeignName", "resdet_PriceGross", "resdet_Margin", "resdet_PriceVAT", "resdet_Brokerage", "resdet_Discount", "resdet_Person", "resdet_Amount", "resdet_PriceSum", "resdet_DateFrom", "resdet_DateTo", "resdet_SupplyPrice", "resdet_Invoiceable", "resdet_Insured", "resdet_accomroomtype_UniId", "resdet_resturn_UniId", "resdet_supply_UniId", "resdet_supplycurr_UniId", "resdet_servprice_UniId", "resdet_Room", "resdet_Generated", "resdet_DiscountPercent", "resdet_DiscountPercentBit", "resdet_BrokeragePercent", "resdet_BrokeragePercentBit")
        SetAdapter(ResDetContDA, "istReservationDetailCont", "resdet_res_TechId", "resdetcont_UniId", "resdetcont_resdet_UniId", "resdetcont_transcont_UniId", "resdetcont_transstage_UniId", "resdetcont_HeadCount", "resdetcont_accomcont_UniId", "resdetcont_Amount", "resdetcont_headcont_UniId", "resdetcont_Requested", "resdetcont_Request")
        SetAdapter(ResTurnDA, "istReservationTurn", "resturn_res_TechId", "resturn_UniId", "resturn_res_TechId", "resturn_Name", "resturn_DateFrom", "resturn_DateTo")
        SetAdapter(ResPassDA, "istReservationPassenger", "respass_res_TechId", "respass_UniId", "respass_pass_TechId", "respass_res_TechId", "respass_Name", "respass_DateOfBirth", "respass_Child", "respass_Main", "respass_mister_UniId", "respass_accom_UniId")
        SetAdapter(ResPassTurnDA, "istReservationPassengerTurn", "respassturn_res_TechId", "respassturn_UniId", "respassturn_res_TechId", "respassturn_respass_UniId", "respassturn_resturn_UniId")
        SetNaviButtons(True, True, True, True, True, True, True)
        AddAssistantView("SELECT client_UniId, client_TechId, client_Name, client_trag_UniId FROM istClient WHERE client_SysActive = 1 AND client_Organizer = 1 ORDER BY client_Name", ReservationDS.istClient, "", -1)
        AddAssistantView("SELECT client_TechId, client_Name, client_country_UniId FROM istClient WHERE client_SysActive = 1 ORDER BY client_Name", SalesClientTable, "", 1)
        AddAssistantView("SELECT * FROM istProgram WHERE prog_SysActive = 1 ORDER BY prog_Name", ReservationDS.istProgram, "", -1)
        AddAssistantView("SELECT curr_UniId, curr_Name FROM istCurrency WHERE curr_SysActive = 1 ORDER BY curr_UniId", ReservationDS.istCurrency, "", -1)
        AddAssistantView("SELECT dateint_UniId, dateint_Name, dateint_Value FROM istDateInterval WHERE dateint_SysActive = 1 ORDER BY dateint_Value", ReservationDS.istDateInterval, "", -1)
        With ReservationDS.istReservation
            .res_BookingDateColumn.DefaultValue = Today
            .res_curr_UniIdColumn.DefaultValue = 1
            .res_AdultColumn.DefaultValue = 0
            .res_ChildColumn.DefaultValue = 0
            .res_InfantColumn.DefaultValue = 0
            .res_PriceColumn.DefaultValue = 0
            .res_resstat_UniIdColumn.DefaultValue = 1
            .res_restype_UniIdColumn.DefaultValue = _ReservationKind
        End With
        SetParentDataSource(ReservationDA, "res_UniId", "")
        AddChildDataSource(ReservationDS.istReservationTurn, ResTurnDA, "res_TechId", "resturn_res_TechId", False)
        AddChildDataSource(ReservationDS.istReservationDetail, ResDetDA, "res_TechId", "resdet_res_TechId", False)
        AddChildDataSource(ReservationDS.istReservationDetailCont, ResDetContDA, "res_TechId", "resdet_res_TechId", False)
        AddChildDataSource(ReservationDS.istReservationPassenger, ResPassDA, "res_TechId", "respass_res_TechId", False)
        AddChildDataSource(ReservationDS.istReservationPassengerTurn, ResPassTurnDA, "res_TechId", "respassturn_res_TechId", False)
        InitSearch(New String() {"Azonosító", "Foglalásszám", "Pozíciószám", "Ügyfél"}, New String() {"res_UniId", "res_Number", "res_PositionNumber", "res_ClientName"}, New Short() {0, 100, 150, 200})
        FinanceGrid.PrintViewTable = New Finance.FinanceInfoDS().FinanceTable
    End Sub

    ''' <summary>
    ''' Mono: the read-only lines grid bound over no lines fails on the first line that comes (its list moves to it
    ''' before the grid has its row), and from then on no other row can be chosen; it starts on a list that never has a line
    ''' (ResDetEmptyView), is put back on it while the lines are read again, and bound to the lines once they are there (on a
    ''' change of record, or once the pieces added them). Unbound, or on a list that may take a new line, the read-only grid
    ''' would edit a row it doesn't have when a click gives it the focus (IndexOutOfRange), and unbound it fails on every Leave.
    ''' Before the lines go (the emptied list moves the grid to its first cell), its cell's edit box is closed: one left shown
    ''' while a line's editor hid the screen would stay over its row and take the click.
    ''' </summary>
    Private Sub ReservationDetail_Clearing(ByVal sender As Object, ByVal e As DataTableClearEventArgs)
        ResDetGrid.EndEdit(ResDetGridStyle.GridColumnStyles(ResDetGrid.CurrentCell.ColumnNumber), ResDetGrid.CurrentRowIndex, True)
        ResDetGrid.DataSource = ResDetEmptyView
    End Sub

    ''' <summary>
    ''' The new-row line of an empty list is taken as the grid is entered (the first name typed was lost).
    ''' Their text columns show an empty cell as empty (NullText ""): a click into a new line's edit box put the cursor
    ''' inside its "(null)", and the name was typed around it.
    ''' </summary>
    Private Sub InputGrid_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TurnGrid.Enter, PassengerGrid.Enter
        TakeNewLine(CType(sender, DataGrid))
    End Sub

    ''' <summary>
    ''' Mono: a column's edit box stays "typed into" once its edit has ended (.NET's ends it back to navigating), and a later end
    ''' of an edit, once the list had moved the grid to another row (the save, a reload), wrote the text last typed into that
    ''' row: after a save both turns showed the name typed last. Leaving, the grid's edit is ended here as the grid would end
    ''' it, and its edit boxes are put back.
    ''' </summary>
    Private Sub InputGrid_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TurnGrid.Leave, PassengerGrid.Leave
        Dim Grid As DataGrid = CType(sender, DataGrid)
        Grid.EndEdit(Grid.TableStyles(0).GridColumnStyles(Grid.CurrentCell.ColumnNumber), Grid.CurrentRowIndex, False)
        PutBackEditBoxes(Grid)
    End Sub

    ''' <summary>
    ''' The boxes are put back on each move of the cursor too: the box of a cell left kept its text "typed into", and Tab
    ''' through the new line wrote it there (a turn nothing was typed into was saved with the end date typed last).
    ''' </summary>
    Private Sub InputGrid_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TurnGrid.CurrentCellChanged, PassengerGrid.CurrentCellChanged
        PutBackEditBoxes(CType(sender, DataGrid))
    End Sub

    ''' <summary>The finance grid shows the current reservation's documents.</summary>
    Private Sub daldelorReservation__PositonChanged() Handles MyBase._PositonChanged
        ' Mono: a grid bound while its rows were filled one by one shows them only in part; once they are in, it is bound again.
        For Each Grid As DataGrid In New DataGrid() {PassengerGrid, TurnGrid}
            Dim Source As Object = Grid.DataSource
            Grid.DataSource = Nothing
            Grid.DataSource = Source
        Next
        ResDetGrid.DataSource = ResDetEmptyView
        If ReservationDS.istReservationDetail.Rows.Count > 0 Then ResDetGrid.DataSource = ReservationDS.istReservationDetail
        If ParentTableCM.Position < 0 OrElse IsDBNull(ParentTableCM.Current("res_TechId")) Then Exit Sub
        FinanceGrid.ParentId = CInt(ParentTableCM.Current("res_TechId"))
        FinanceGrid.RefreshGrid()
    End Sub

    ''' <summary>A reservation needs its client (partner) and its dates.</summary>
    Private Sub daldelorReservation__BeforeSaveing(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.SaveEventArg) Handles MyBase._BeforeSaveing
        ' Mono: a grid adds the new line its cursor is on even before anything is typed there, and the save would keep it
        ' empty; a grid with the focus is left first, as a click elsewhere leaves it, and keeps or drops that line itself.
        If ResTAB.ContainsFocus Then ResTAB.Focus()
        Dim Current As DataRow = CType(ParentTableCM.Current, DataRowView).Row
        Me.BindingContext(ParentView).EndCurrentEdit()
        ' The sort moves a new row (its key below 0) once its edit ends, and Mono's position stays: the screen stays on it.
        Reposition(Current)
        ErrorProvider.SetError(res_client_TechId_Sales, "")
        ErrorProvider.SetError(res_DateFrom, "")
        If IsDBNull(ParentTableCM.Current("res_client_TechId_Sales")) OrElse CInt(ParentTableCM.Current("res_client_TechId_Sales")) = 0 Then
            ErrorProvider.SetError(res_client_TechId_Sales, GetMessage(3401))
            MsgBox(GetMessage(3401), MsgBoxStyle.Exclamation, Text)
            e.Cancel = True
        ElseIf IsDBNull(ParentTableCM.Current("res_DateFrom")) OrElse IsDBNull(ParentTableCM.Current("res_DateTo")) OrElse ParentTableCM.Current("res_DateTo") < ParentTableCM.Current("res_DateFrom") Then
            ErrorProvider.SetError(res_DateFrom, GetMessage(3402))
            MsgBox(GetMessage(3402), MsgBoxStyle.Exclamation, Text)
            e.Cancel = True
        End If
    End Sub

    ''' <summary>A new reservation is the office's and the user's who make it; the client's country is its partner's.</summary>
    Private Sub daldelorReservation__Save(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.SaveEventArg) Handles MyBase._Save
        Dim Partner() As DataRow = SalesClientTable.Select("client_TechId = " & CInt(ParentTableCM.Current("res_client_TechId_Sales")))
        If Partner.Length > 0 Then ParentTableCM.Current("res_ClientCountry_UniId") = Partner(0)("client_country_UniId")
        If FormState = CaltaVik.Enums.FormStates.AddNew AndAlso Not IsNothing(MdiParent) Then
            ParentTableCM.Current("res_office_TechId") = MdiParent.OfficeTechID_Client
            ParentTableCM.Current("res_user_TechId") = MdiParent.User_View.TechId
            ParentTableCM.EndCurrentEdit()
        End If
        SumPrice()
        ParentTableCM.EndCurrentEdit()
    End Sub

    ''' <summary>
    ''' In the parent's transaction, once the reservation has its key: its turns, lines, contingent lines,
    ''' passengers and passenger turns, each new row taking the new keys of the rows it belongs to.
    ''' </summary>
    Private Sub daldelorReservation__Saveing(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.SaveEventArg) Handles MyBase._Saveing
        If Not SendToMitenia() Then e.Cancel = True : Exit Sub
        Dim ResTechId As Integer = CInt(ParentTableCM.Current("res_TechId"))
        Dim TurnKeys As Hashtable = SaveRows(ResTurnDA, ReservationDS.istReservationTurn, "resturn_UniId", e.Transaction, "resturn_res_TechId", ResTechId)
        Dim DetKeys As Hashtable = SaveRows(ResDetDA, ReservationDS.istReservationDetail, "resdet_UniId", e.Transaction, "resdet_res_TechId", ResTechId, "resdet_resturn_UniId", TurnKeys)
        SaveRows(ResDetContDA, ReservationDS.istReservationDetailCont, "resdetcont_UniId", e.Transaction, "resdet_res_TechId", ResTechId, "resdetcont_resdet_UniId", DetKeys)
        Dim PassKeys As Hashtable = SaveRows(ResPassDA, ReservationDS.istReservationPassenger, "respass_UniId", e.Transaction, "respass_res_TechId", ResTechId)
        SaveRows(ResPassTurnDA, ReservationDS.istReservationPassengerTurn, "respassturn_UniId", e.Transaction, "respassturn_res_TechId", ResTechId, "respassturn_respass_UniId", PassKeys, "respassturn_resturn_UniId", TurnKeys)
    End Sub

    ''' <summary>
    ''' A reservation taken from Mitenia sends its new rows (in ReservationXML's shape) to the central
    ''' service, which books their contingents; what the service refuses is shown, and nothing is saved.
    ''' </summary>
    Private Function SendToMitenia() As Boolean
        If IsNothing(_MiteniaComm) Then Return True
        Dim Xml As New ReservationXML
        Xml.EnforceConstraints = False
        CopyRows(Xml.istReservation, CType(ParentTableCM.Current, DataRowView).Row)
        For Each Table As DataTable In New DataTable() {ReservationDS.istReservationTurn, ReservationDS.istReservationDetail, ReservationDS.istReservationDetailCont, ReservationDS.istReservationPassenger, ReservationDS.istReservationPassengerTurn}
            Dim Added As DataTable = Table.GetChanges(DataRowState.Added)
            If Not IsNothing(Added) Then CopyRows(Xml.Tables(Table.TableName), Added.Select())
        Next
        Dim Answer As DataSet = _MiteniaComm.ReservationSending(New Hashtable From {{"trag_UniId", ReservationDS.istClient.Select("client_TechId = " & res_client_TechId_TourOperator.SelectedValue.ToString)(0)("client_trag_UniId")}, {"ResevationXML", Xml.GetXml()}})
        If IsNothing(Answer) Then Return False
        For Each Refused As DataRow In Answer.Tables("Error").Rows
            MsgBox(Refused(0).ToString, MsgBoxStyle.Exclamation, Text)
        Next
        Return Answer.Tables("Error").Rows.Count = 0
    End Function

    ''' <summary>The rows' values of the target's columns, as new rows of the target.</summary>
    Private Shared Sub CopyRows(ByVal Target As DataTable, ByVal ParamArray Rows() As DataRow)
        For Each Row As DataRow In Rows
            Dim Copy As DataRow = Target.NewRow()
            For Each Column As DataColumn In Target.Columns
                If Row.Table.Columns.Contains(Column.ColumnName) Then Copy(Column) = Row(Column.ColumnName)
            Next
            Target.Rows.Add(Copy)
        Next
    End Sub

    ''' <summary>
    ''' Writes a table's changes in Tran. New rows first take the reservation's key and the new keys of
    ''' the rows they point to (column, old key -> new key pairs); the new keys are handed back.
    ''' </summary>
    Private Function SaveRows(ByVal DA As SqlDataAdapter, ByVal Table As DataTable, ByVal Key As String, ByVal Tran As SqlTransaction, ByVal ResKey As String, ByVal ResTechId As Integer, ByVal ParamArray Links() As Object) As Hashtable
        Dim NewRows As New ArrayList
        For Each Row As DataRow In Table.Rows
            If Row.RowState = DataRowState.Added Then
                If Table.Columns.Contains(ResKey) Then Row(ResKey) = ResTechId
                For i As Integer = 0 To Links.Length - 1 Step 2
                    Dim Map As Hashtable = Links(i + 1)
                    If Not IsDBNull(Row(Links(i))) AndAlso Map.ContainsKey(Row(Links(i))) Then Row(Links(i)) = Map(Row(Links(i)))
                Next
                NewRows.Add(New Object() {Row(Key), Row})
            End If
        Next
        For Each Cmd As SqlCommand In New SqlCommand() {DA.InsertCommand, DA.UpdateCommand, DA.DeleteCommand}
            Cmd.Connection = Tran.Connection
            Cmd.Transaction = Tran
        Next
        DA.AcceptChangesDuringUpdate = False
        DA.Update(Table)
        Dim Keys As New Hashtable
        For Each Pair As Object() In NewRows
            Keys(Pair(0)) = CType(Pair(1), DataRow)(Key)
        Next
        Return Keys
    End Function

    ''' <summary>
    ''' The rows saved with the reservation are taken as they are now in the database; the screen is now
    ''' the saved reservation's, so a reload (when a piece opened from it closes) selects it by its key.
    ''' </summary>
    Private Sub daldelorReservation__Saved(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.SaveEventArg) Handles MyBase._Saved
        ReservationDS.AcceptChanges()
        If ResTechId > 0 Then ReservationDA.SelectCommand.Parameters("@res_UniId").Value = ParentTableCM.Current("res_UniId")
    End Sub

#Region " The pieces opened from the reservation "

    ''' <summary>The current reservation's key; 0 while it is not saved yet.</summary>
    Private ReadOnly Property ResTechId() As Integer
        Get
            If IsNothing(ParentTableCM) OrElse ParentTableCM.Position < 0 OrElse IsDBNull(ParentTableCM.Current("res_TechId")) Then Return 0
            Return CInt(ParentTableCM.Current("res_TechId"))
        End Get
    End Property

    Private Function ResDate(ByVal Column As String) As Date
        If IsDBNull(ParentTableCM.Current(Column)) Then Return Today
        Return CDate(ParentTableCM.Current(Column))
    End Function

    Private Function ProgramName() As String
        Dim Rows() As DataRow = ReservationDS.istProgram.Select("prog_UniId = " & IIf(IsDBNull(ParentTableCM.Current("res_program_UniId")), "0", ParentTableCM.Current("res_program_UniId").ToString))
        If Rows.Length = 0 Then Return ""
        Return Rows(0)("prog_Name").ToString
    End Function

    ''' <summary>The reservation is open for editing while the pieces change its rows.</summary>
    Private Sub StartEdit()
        If FormState <> CaltaVik.Enums.FormStates.AddNew AndAlso FormState <> CaltaVik.Enums.FormStates.Modify Then
            NavigatorEvents(New CaltaVik.EventArgs.NavigatorEventTypeEventArg(CaltaVik.Enums.NavigatorEventTypes.Edit, CaltaVik.Enums.NavigatorButtons.ModifyBTN))
        End If
    End Sub

    ''' <summary>The programme's services for the reservation's dates, chosen into its lines.</summary>
    Private Sub ServiceBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ServiceBTN.Click
        StartEdit()
        Dim Frm As New daldelorService(Me)
        Frm.ShowDialog()
        SetPrices()
    End Sub

    ''' <summary>The current line in its own editor.</summary>
    Private Sub ResDetBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResDetBTN.Click
        Dim ResDetCM As CurrencyManager = CType(BindingContext(ReservationDS.istReservationDetail), CurrencyManager)
        If ResDetCM.Count = 0 Then Exit Sub
        StartEdit()
        Dim Frm As New daldelorReservationService(ResDetCM, CBool(IIf(IsDBNull(ParentTableCM.Current("res_Several")), False, ParentTableCM.Current("res_Several"))), CaltaVik.Enums.FormStates.Modify, CInt(ParentTableCM.Current("res_curr_UniId")), CInt(IIf(IsDBNull(ParentTableCM.Current("res_program_UniId")), 0, ParentTableCM.Current("res_program_UniId"))), ResDate("res_DateFrom"), ResDate("res_DateTo"), res_client_TechId_Sales.Text)
        MdiParent.FormBirth(Frm, Me)
    End Sub

    ''' <summary>The bus seating of the current transport line.</summary>
    Private Sub SeatingBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SeatingBTN.Click
        If ResTechId = 0 Then Exit Sub
        Dim ResDetCM As CurrencyManager = CType(BindingContext(ReservationDS.istReservationDetail), CurrencyManager)
        Dim resdet_UniId As Integer = 0
        If ResDetCM.Count > 0 Then resdet_UniId = CInt(ResDetCM.Current("resdet_UniId"))
        Dim Frm As New daldelorSeating(ResTechId, resdet_UniId, ResDate("res_DateFrom"), ResDate("res_DateTo"), ProgramName())
        MdiParent.FormBirth(Frm, Me)
    End Sub

    ''' <summary>The programme's optional programmes, with the heads going on each, as lines.</summary>
    Private Sub FacultativeBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FacultativeBTN.Click
        If IsDBNull(ParentTableCM.Current("res_program_UniId")) Then Exit Sub
        StartEdit()
        Dim Frm As New daldelorFacultativeProgram(CInt(ParentTableCM.Current("res_program_UniId")), ResDate("res_DateFrom"), ResDate("res_DateTo"), ReservationDS.istReservationDetail)
        Frm.ShowDialog()
        SetPrices()
    End Sub

    ''' <summary>The passengers' birth dates, given in their order.</summary>
    Private Sub BirthDateBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BirthDateBTN.Click
        StartEdit()
        Dim BirthDS As New ReservationBookingDS
        Dim Passengers As New ArrayList
        For Each Row As DataRow In ReservationDS.istReservationPassenger.Rows
            If Row.RowState <> DataRowState.Deleted Then
                Passengers.Add(Row)
                If Not IsDBNull(Row("respass_DateOfBirth")) Then
                    Dim DateRow As ReservationBookingDS.BirthDateRow = BirthDS.BirthDate.NewBirthDateRow
                    DateRow.birthdate_Date = CDate(Row("respass_DateOfBirth"))
                    DateRow.birthdate_Used = False
                    DateRow.birthdate_Year = CalculateAge(Today, DateRow.birthdate_Date)
                    BirthDS.BirthDate.Rows.Add(DateRow)
                End If
            End If
        Next
        BirthDS.BirthDate.AcceptChanges()
        Dim Frm As New daldelorSetBirthDate(BirthDS)
        Frm.ShowDialog()
        For i As Integer = 0 To Passengers.Count - 1
            If i < BirthDS.BirthDate.Rows.Count Then CType(Passengers(i), DataRow)("respass_DateOfBirth") = BirthDS.BirthDate.Rows(i)("birthdate_Date")
        Next
    End Sub

    ''' <summary>Payment for the saved reservation: a cash receipt, and its invoice where asked.</summary>
    Private Sub PaymentBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PaymentBTN.Click
        If ResTechId = 0 Then Exit Sub
        Dim Frm As New FinanceTool2Reservation(New CaltaVik.ReservationClass(ResTechId, Connection))
        Frm.AfterPayed = New Finance.FinanceTool2.AfterPayedDelegate(AddressOf AfterPayed)
        MdiParent.FormBirth(Frm, Me)
    End Sub

    Private Sub AfterPayed(ByVal cashrec_uniid As Integer, ByVal inv_uniid As Integer, ByVal CurrencyRate As Decimal, ByVal PaymentDate As System.DateTime)
        FinanceGrid.RefreshGrid()
    End Sub

    ''' <summary>Insurance policies for the saved reservation's passengers.</summary>
    Private Sub InsuranceBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InsuranceBTN.Click
        If ResTechId = 0 Then Exit Sub
        Dim Frm As New Insurance.daldelorInsuranceFromReservation(CaltaVik.Enums.FormTypes.SubForm, New CaltaVik.ReservationClass(ResTechId, Connection), ReservationDS)
        MdiParent.FormBirth(Frm, Me)
    End Sub

    ''' <summary>
    ''' Cancellation: the fee by the cancellation terms (the percent of the price for the days left before
    ''' departure), settled in the storno finance; the reservation is cancelled (status 6) with its date
    ''' and fee, and a cancellation insurance line gets its invoice.
    ''' </summary>
    Private Sub StornoBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StornoBTN.Click
        If ResTechId = 0 OrElse FormState <> CaltaVik.Enums.FormStates.Browse Then Exit Sub
        If MsgBox("Biztosan lemondja a foglalást?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo, Text) <> MsgBoxResult.Yes Then Exit Sub
        Dim Days As Integer = CInt(DateDiff(DateInterval.Day, Today, ResDate("res_DateFrom")))
        Dim Percent As Object = ExecuteScalar("SELECT MAX(resstopt_Percent) FROM istReservationStornoOption WHERE resstopt_SysActive = 1 AND resstopt_From <= " & Days.ToString & " AND resstopt_To >= " & Days.ToString, Connection, False)
        Dim Price As Decimal = CDec(IIf(IsDBNull(ParentTableCM.Current("res_Price")), 0, ParentTableCM.Current("res_Price")))
        Dim Fee As Decimal = Math.Round(Price * CDec(IIf(IsDBNull(Percent) OrElse IsNothing(Percent), 0, Percent)) / 100, 2)
        Dim OfficeTechId As Integer = MdiParent.OfficeTechID_Client
        Dim CenterTechId As Integer = CInt(ExecuteScalar("SELECT ISNULL(MAX(office_center_TechId), 0) FROM istOffice WHERE office_TechId = " & OfficeTechId.ToString, Connection, False))
        Dim Finance As New Finance.daldelorReservationStornoFinance(MdiParent.User_View.TechId, OfficeTechId, CenterTechId, ResTechId, CDbl(Fee))
        ' The dialog settles what it is given: the price, what was paid (in less out) and the fee, in the reservation's currency.
        Finance.res_Payable.Value = Price
        Finance.res_Paid.Value = New CaltaVik.ReservationClass(ResTechId, Connection).PayedSum(True, True)
        Finance.res_Penalty.Value = Fee
        Finance.n_res_curr_UniId.SelectedValue = ParentTableCM.Current("res_curr_UniId")
        Finance.ShowDialog()
        StartEdit()
        ParentTableCM.Current("res_resstat_UniId") = 6
        ParentTableCM.Current("res_StornoDate") = Today
        ParentTableCM.Current("res_Penalty") = Fee.ToString
        NavigatorEvents(New CaltaVik.EventArgs.NavigatorEventTypeEventArg(CaltaVik.Enums.NavigatorEventTypes.Edit, CaltaVik.Enums.NavigatorButtons.SaveBTN))
        If CBool(IIf(IsDBNull(ParentTableCM.Current("res_StornoInsurance")), False, ParentTableCM.Current("res_StornoInsurance"))) AndAlso IsNothing(Insurance.GenerateCancellationInvoice.GetInvoiceByReservation(ResTechId)) Then
            Dim insco As Object = ExecuteScalar("SELECT MIN(insco_TechId) FROM istInsuranceCompany WHERE insco_SysActive = 1", Connection, False)
            Try
                Dim Invoice As New Insurance.GenerateCancellationInvoice(CInt(IIf(IsDBNull(insco), 0, insco)), Me, CType(MdiParent, CaltaVik.MainForm), Connection)
                Invoice.GenerateFromReservation(ResTechId)
            Catch ex As Insurance.GenerateCancellationInvoice.NoCancellationOnReservationException
            End Try
        End If
    End Sub

    ''' <summary>The voucher of the saved reservation, printed; the reservation records that it was.</summary>
    Private Sub VoucherBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VoucherBTN.Click
        If ResTechId = 0 Then Exit Sub
        Dim Voucher As New Magyar_Voucher
        Voucher.SetDataSource(ReservationDS)
        Voucher.SetParameterValue("Verzio", CaltaVik.Globals.Version.ToString, "")
        Voucher.SetParameterValue("Partner", res_client_TechId_Sales.Text, "")
        Voucher.SetParameterValue("SubNumber", ParentTableCM.Current("res_Number").ToString, "")
        Voucher.SetParameterValue("DateFrom", ResDate("res_DateFrom").ToShortDateString, "")
        Voucher.SetParameterValue("DateTo", ResDate("res_DateTo").ToShortDateString, "")
        Voucher.SetParameterValue("ClientTechId", ParentTableCM.Current("res_client_TechId_Sales").ToString, "Magyar_VoucherSzolgaltatasok.rpt")
        Voucher.ExportToDisk(CrystalDecisions.Shared.ExportFormatType.PortableDocFormat, IO.Path.Combine(IO.Path.GetTempPath(), "Voucher_" & ParentTableCM.Current("res_Number").ToString & ".pdf"))
        ExecuteNonQurey("UPDATE istReservation SET res_VoucherPrinted = 1 WHERE res_TechId = " & ResTechId.ToString, Connection, False)
        ParentTableCM.Current("res_VoucherPrinted") = True
        CType(ParentTableCM.Current, DataRowView).Row.AcceptChanges()
    End Sub

#End Region

    ''' <summary>The logged-in Mitenia link of a reservation taken from Mitenia; Nothing otherwise.</summary>
    Public Property MiteniaComm() As CaltaVik.MiteniaComm
        Get
            Return _MiteniaComm
        End Get
        Set(ByVal Value As CaltaVik.MiteniaComm)
            _MiteniaComm = Value
        End Set
    End Property

    ''' <summary>Days of the current reservation, as CountResDays last counted them.</summary>
    Public ReadOnly Property ResDays() As Integer
        Get
            Return _ResDays
        End Get
    End Property

    ''' <summary>Counts the days between the current reservation's first and last date.</summary>
    Public Sub CountResDays()
        If IsNothing(ParentTableCM) OrElse ParentTableCM.Position < 0 Then Exit Sub
        If IsDBNull(ParentTableCM.Current("res_DateFrom")) OrElse IsDBNull(ParentTableCM.Current("res_DateTo")) Then
            _ResDays = 0
        Else
            _ResDays = CInt(DateDiff(DateInterval.Day, ParentTableCM.Current("res_DateFrom"), ParentTableCM.Current("res_DateTo")))
        End If
    End Sub

    ''' <summary>
    ''' Sets each active detail row's total as the line editor does: the per-unit discount comes
    ''' off the gross price, times persons, times units.
    ''' </summary>
    Public Sub SetPrices()
        If ResDetGrid.DataSource Is ResDetEmptyView AndAlso ReservationDS.istReservationDetail.Rows.Count > 0 Then ResDetGrid.DataSource = ReservationDS.istReservationDetail
        For Each Row As ReservationDS.istReservationDetailRow In ReservationDS.istReservationDetail.Rows
            If Row.RowState <> DataRowState.Deleted AndAlso Not Row.Isresdet_PriceGrossNull AndAlso Not Row.Isresdet_PersonNull AndAlso Not Row.Isresdet_AmountNull Then
                Row.resdet_PriceSum = (Row.resdet_PriceGross - IIf(Row.Isresdet_DiscountNull, 0, Row("resdet_Discount"))) * Row.resdet_Person * Row.resdet_Amount
            End If
        Next
        SumPrice()
    End Sub

    ''' <summary>
    ''' A reseller booking as agent earns brokerage, so its service lines get it calculated.
    ''' </summary>
    Public ReadOnly Property NeedBrokerAge() As Boolean
        Get
            If IsNothing(ParentTableCM) OrElse ParentTableCM.Position < 0 Then Return False
            Return Not IsDBNull(ParentTableCM.Current("res_ResellerAgent")) AndAlso CBool(ParentTableCM.Current("res_ResellerAgent"))
        End Get
    End Property

    ''' <summary>
    ''' The brokerage of one detail line from its price period: a percentage of the line total, or
    ''' an amount per person and unit.
    ''' </summary>
    Public Function CalculateBrokerage(ByVal ResDetailRow As ReservationDS.istReservationDetailRow, ByVal ProgServRow As ReservationDS.istProgramServiceRow) As Decimal
        If IsDBNull(ProgServRow("servprice_brokerage")) Then Return 0
        If Not IsDBNull(ProgServRow("servprice_brokeragepercentbit")) AndAlso CBool(ProgServRow("servprice_brokeragepercentbit")) Then
            Return ResDetailRow.resdet_PriceSum * CDec(ProgServRow("servprice_brokeragepercent")) / 100
        End If
        Return CDec(ProgServRow("servprice_brokerage")) * ResDetailRow.resdet_Person * ResDetailRow.resdet_Amount
    End Function

    ''' <summary>The reservation's price is the sum of its active detail rows' totals.</summary>
    Public Sub SumPrice()
        If IsNothing(ParentTableCM) OrElse ParentTableCM.Position < 0 Then Exit Sub
        Dim Sum As Decimal = 0
        For Each Row As ReservationDS.istReservationDetailRow In ReservationDS.istReservationDetail.Rows
            If Row.RowState <> DataRowState.Deleted AndAlso Not Row.Isresdet_PriceSumNull Then Sum += Row.resdet_PriceSum
        Next
        ParentTableCM.Current("res_Price") = Sum
    End Sub

End Class
