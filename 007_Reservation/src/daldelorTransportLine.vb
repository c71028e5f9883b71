Imports CaltaVik.GlobFun
Imports CaltaVik.Finance
Imports System.Data.SqlClient
Imports C1.Win.C1Input
Imports CaltaVik.DataTypes
Imports CaltaVik.Enums
Imports C1.Win.C1Command

Partial Public Class daldelorTransportLine
    Inherits CaltaVik.DataForm

    ''' <summary>
    ''' Friend makes these controls reachable from any code in the same assembly, and WithEvents
    ''' lets methods attach to their events through Handles clauses. Reassigning a WithEvents field
    ''' moves those Handles bindings to the new object. This button starts the contingent tab's set
    ''' of Cancel, Save, Modify, AddNew, Delete and Multiple buttons, whose enabled state would
    ''' normally follow TransCont_State.
    ''' </summary>
    Friend WithEvents TransCont_CancelBTN As System.Windows.Forms.Button
    Friend WithEvents TransCont_SaveBTN As System.Windows.Forms.Button
    Friend WithEvents TransCont_ModifyBTN As System.Windows.Forms.Button
    Friend WithEvents TransCont_TabPage As System.Windows.Forms.TabPage
    ''' <summary>
    ''' A ComboBox picks its value from its bound list. Its SelectedValue is Nothing until a list is
    ''' bound and an item is chosen, so any code reading it must handle that case.
    ''' </summary>
    Friend WithEvents n_transline_transtype_UniId As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' C1NumericEdit can hold a DBNull value when empty. Code that reads its Value as a number must
    ''' test for that first, or the conversion throws.
    ''' </summary>
    Friend WithEvents transcont_Amount As C1.Win.C1Input.C1NumericEdit
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents c_transline_Number As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    ''' <summary>
    ''' The arrive and departure columns only show data when their MappingName matches a column of
    ''' the table the grid shows.
    ''' </summary>
    Friend WithEvents ArriveColumn As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DepartureColumn As System.Windows.Forms.DataGridTextBoxColumn
    ''' <summary>
    ''' A DataGrid uses a DataGridTableStyle only when the style's MappingName equals the name of
    ''' the bound table. With a mismatch, the grid falls back to default columns and ignores these
    ''' column settings.
    ''' </summary>
    Friend WithEvents TransContStyle As System.Windows.Forms.DataGridTableStyle
    ''' <summary>
    ''' A DataView shows its table's rows through its own RowFilter and Sort. Controls bound to it
    ''' see only the rows that pass the filter, in the view's order, and edits made through it go
    ''' back into the table.
    ''' </summary>
    Friend WithEvents TransStationView As System.Data.DataView
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents c_transline_Name As System.Windows.Forms.TextBox
    Friend WithEvents transcont_DateTimeTo As C1.Win.C1Input.C1DateEdit
    ''' <summary>
    ''' The contingent grid and the contingent edit controls are kept in step only if they bind to
    ''' this same view, because they then share one CurrencyManager position.
    ''' </summary>
    Friend WithEvents TransContView As System.Data.DataView
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents transcont_DateTimeFrom As C1.Win.C1Input.C1DateEdit
    Friend WithEvents TransLine_TabPage As System.Windows.Forms.TabPage
    Friend WithEvents c_transline_Comment As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The station grid follows whatever row set and order TransStationView currently gives, so
    ''' moving rows up or down must change the values the view sorts on.
    ''' </summary>
    Friend WithEvents TransStationGrid As System.Windows.Forms.DataGrid
    Friend WithEvents TransStation_TabPage As System.Windows.Forms.TabPage
    ''' <summary>
    ''' The region, country, city, airport and bus-type views act as lookup lists for the station
    ''' and contingent combo boxes. Changing one view's RowFilter narrows only that combo's choices.
    ''' </summary>
    Friend WithEvents TransStation_RegionView As System.Data.DataView
    Friend WithEvents TransStation_CountryView As System.Data.DataView
    Friend WithEvents TransStation_CityView As System.Data.DataView
    Friend WithEvents DataGridTableStyle1 As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents AmountColumn As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    ''' <summary>
    ''' A SqlDataAdapter runs its SelectCommand on Fill. On Update it sends Added rows to
    ''' InsertCommand, Modified rows to UpdateCommand and Deleted rows to DeleteCommand. A missing
    ''' command for a row state makes Update throw when such a row is present.
    ''' </summary>
    Friend WithEvents SqlUpdateCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlSelectCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents TransStation_AirportView As System.Data.DataView
    Friend WithEvents TransStation_ModifyBTN As System.Windows.Forms.Button
    Friend WithEvents TransStation_AddNewBTN As System.Windows.Forms.Button
    Friend WithEvents B2BColumn As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents TransStation_SaveBTN As System.Windows.Forms.Button
    Friend WithEvents B2CColumn As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents TransStation_DeleteBTN As System.Windows.Forms.Button
    Friend WithEvents TransStation_CancelBTN As System.Windows.Forms.Button
    ''' <summary>
    ''' The country, region, city and airport combo boxes fill in a station's location. Each one
    ''' shows only the choices its matching lookup view lets through.
    ''' </summary>
    Friend WithEvents n_transstation_country_UniId As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The SQL constants below link contingents to a line through transcont_transline_UniId. When a
    ''' new line and its contingents are saved together, the line's key must be known before the
    ''' contingent rows carry it.
    ''' </summary>
    Friend WithEvents TransLineDA As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents transline_UseStageCont As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' The station and contingent adapters each write only their own table on Update, so saving a
    ''' tab's edits means calling that tab's adapter.
    ''' </summary>
    Friend WithEvents TransStationDA As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents TransContDA As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents n_transstation_airport_UniId As System.Windows.Forms.ComboBox
    Friend WithEvents n_transstation_city_UniId As System.Windows.Forms.ComboBox
    Friend WithEvents n_transstation_region_UniId As System.Windows.Forms.ComboBox
    Friend WithEvents c_transstation_Name As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The stage and stage-group adapters work alongside transline_UseStageCont, which selects
    ''' stage-based contingents for a line.
    ''' </summary>
    Friend WithEvents TransStageDA As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents TransStageGroupDA As System.Data.SqlClient.SqlDataAdapter
    ''' <summary>
    ''' The field has the same name as its typed dataset class. Inside this class, an unqualified
    ''' TransportLineDS in an expression resolves to the field, not the type.
    ''' </summary>
    Friend WithEvents TransportLineDS As TransportLineDS
    ''' <summary>
    ''' Moving a station up or down changes its place in the list. The grid shows the new order only
    ''' when the view's Sort uses the changed value.
    ''' </summary>
    Friend WithEvents TransStation_MoveUpBTN As System.Windows.Forms.Button
    Friend WithEvents TransStation_MoveDownBTN As System.Windows.Forms.Button
    Friend WithEvents transline_Active As System.Windows.Forms.CheckBox
    Friend WithEvents transstation_Active As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' The line grid's current row decides which line the other tabs work on, so moving it while a
    ''' tab is in edit mode can leave edits on the wrong line.
    ''' </summary>
    Friend WithEvents TransLineGrid As System.Windows.Forms.DataGrid
    Friend WithEvents n_transcont_bustype_UniId As System.Windows.Forms.ComboBox
    Friend WithEvents TransStation_BusTypeView As System.Data.DataView
    ''' <summary>
    ''' The head-count view is paired with transHeadCountCM below. That manager gives the position
    ''' of the current capacity row.
    ''' </summary>
    Friend WithEvents TransHeadCountView As System.Data.DataView
    Friend WithEvents transcont_Active As System.Windows.Forms.CheckBox
    Friend WithEvents transcont_B2C As C1.Win.C1Input.C1NumericEdit
    Friend WithEvents transcont_B2B As C1.Win.C1Input.C1NumericEdit
    ''' <summary>
    ''' DataGridBoolColumn lets null values through by default and draws DBNull as a grayed third
    ''' state. Code that reads it must not assume only True or False.
    ''' </summary>
    Friend WithEvents DeletedColumn As System.Windows.Forms.DataGridBoolColumn
    Friend WithEvents TransTimeTable_ModifyBTN As System.Windows.Forms.Button
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TransTimeTable_AddNewBTN As System.Windows.Forms.Button
    Friend WithEvents TransTimeTable_SaveBTN As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents DataGridTextBoxColumn12 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents Label2 As System.Windows.Forms.Label
    ''' <summary>
    ''' A C1Command can appear in several places through C1CommandLink objects. Its Click event
    ''' fires the same way whichever link the user chooses.
    ''' </summary>
    Friend WithEvents Delete_Command As C1.Win.C1Command.C1Command
    Friend WithEvents TransTimeTable_DeleteBTN As System.Windows.Forms.Button
    Friend WithEvents DataGridTextBoxColumn11 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TransTimeTable_CancelBTN As System.Windows.Forms.Button
    Friend WithEvents Delete_MenuItem As C1.Win.C1Command.C1CommandLink
    Friend WithEvents TransTimeTable_TabPage As System.Windows.Forms.TabPage
    Friend WithEvents DataGridTextBoxColumn10 As System.Windows.Forms.DataGridTextBoxColumn
    ''' <summary>
    ''' The timetable view and the timetable detail view feed lbTtt_UniId, dgTimeTableDetail and the
    ''' time edits on the timetable tab.
    ''' </summary>
    Friend WithEvents TransTimeTableView As System.Data.DataView
    Friend WithEvents Insert_Command As C1.Win.C1Command.C1Command
    Friend WithEvents TransTimeTableDetailView As System.Data.DataView
    Friend WithEvents DataGridTextBoxColumn9 As System.Windows.Forms.DataGridTextBoxColumn
    ''' <summary>
    ''' The timetable header and detail adapters write separate tables. Header rows must exist
    ''' before detail rows that refer to them are inserted, and detail rows must go before their
    ''' header is deleted.
    ''' </summary>
    Friend WithEvents TransTimeTableDA As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents Insert_MenuItem As C1.Win.C1Command.C1CommandLink
    ''' <summary>
    ''' The numbered Sql commands only take effect once they are assigned to an adapter's Select,
    ''' Insert, Update or Delete slot. Their numbers do not say which adapter that is.
    ''' </summary>
    Friend WithEvents SqlSelectCommand8 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlSelectCommand6 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand8 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand6 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand8 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand6 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand8 As System.Data.SqlClient.SqlCommand
    Friend WithEvents DataGridTextBoxColumn8 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn6 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents SqlDeleteCommand6 As System.Data.SqlClient.SqlCommand
    Friend WithEvents TransTimeTableDetailDA As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand9 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand9 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlSelectCommand7 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand9 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand7 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand9 As System.Data.SqlClient.SqlCommand
    Friend WithEvents DataGridBoolColumn1 As System.Windows.Forms.DataGridBoolColumn
    Friend WithEvents SqlUpdateCommand7 As System.Data.SqlClient.SqlCommand
    ''' <summary>
    ''' The detail grid shows timetable detail rows, and transTimeTableDetailCM tracks its current
    ''' row once that field is assigned.
    ''' </summary>
    Friend WithEvents dgTimeTableDetail As System.Windows.Forms.DataGrid
    Friend WithEvents SqlDeleteCommand7 As System.Data.SqlClient.SqlCommand
    Friend WithEvents tbTtt_Name As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The appointment, departure and arrival time edits hold DateTime values. When only the time
    ''' of day matters, comparing two of them also compares their date parts.
    ''' </summary>
    Friend WithEvents deTttdet_AppointmentTime As C1.Win.C1Input.C1DateEdit
    Friend WithEvents DataGridTextBoxColumn7 As System.Windows.Forms.DataGridTextBoxColumn
    ''' <summary>
    ''' C1CommandHolder owns the form's C1Command objects. Insert_Command and Delete_Command only
    ''' work through their menu links when this holder contains them.
    ''' </summary>
    Friend WithEvents _CommandHolder As C1.Win.C1Command.C1CommandHolder
    Friend WithEvents deTttdet_DepartureTime As C1.Win.C1Input.C1DateEdit
    Friend WithEvents deTtt_ArriveTime As C1.Win.C1Input.C1DateEdit
    Friend WithEvents tbTransstation_Name As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The timetable list box and combo box both pick a timetable record. Their SelectedValue stays
    ''' Nothing until a list is bound and an item is chosen.
    ''' </summary>
    Friend WithEvents lbTtt_UniId As System.Windows.Forms.ListBox
    Friend WithEvents TransHeadCountDA As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents DataGridTableStyle2 As System.Windows.Forms.DataGridTableStyle
    ''' <summary>
    ''' A second DataView has its own RowFilter, Sort and CurrencyManager. Even over the same table,
    ''' it can show a different set and order of rows than TransTimeTableView.
    ''' </summary>
    Friend WithEvents TransTimeTableView2 As System.Data.DataView
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents cbTtt_UniId As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' This second timetable adapter fills or saves independently of TransTimeTableDA. Rows loaded
    ''' through one are not refreshed by the other.
    ''' </summary>
    Friend WithEvents TransTimeTableDA2 As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlCommand3 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlSelectCommand5 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand5 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand5 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand5 As System.Data.SqlClient.SqlCommand
    Friend WithEvents DataGridTableStyle3 As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents DataGridTextBoxColumn13 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn14 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn15 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents SqlInsertCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents DataGridTextBoxColumn5 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents SqlSelectCommand3 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand3 As System.Data.SqlClient.SqlCommand
    ''' <summary>
    ''' Switching tabs leaves each tab's state variable unchanged, so a tab left in edit mode stays
    ''' in edit mode.
    ''' </summary>
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents SqlUpdateCommand3 As System.Data.SqlClient.SqlCommand
    ''' <summary>
    ''' The seat adapter works on istSeat, the same table the passenger-count queries below read
    ''' when they decide whether seats already hold passengers.
    ''' </summary>
    Friend WithEvents SeatDA As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents SqlDeleteCommand3 As System.Data.SqlClient.SqlCommand
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    ''' <summary>
    ''' The Multiple button sits next to the single AddNew button on the contingent tab and shares
    ''' its grid and view.
    ''' </summary>
    Friend WithEvents TransCont_MultipleBTN As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents DataGridTextBoxColumn1 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn2 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents DataGridTextBoxColumn3 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents TransCont_AddNewBTN As System.Windows.Forms.Button
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents TransCont_DeleteBTN As System.Windows.Forms.Button
    ''' <summary>
    ''' The contingent grid is drawn through TransContStyle, with the Arrive, Departure, Amount,
    ''' B2B, B2C and Deleted columns mapped by name.
    ''' </summary>
    Friend WithEvents TransContGrid As System.Windows.Forms.DataGrid
    Friend WithEvents DataGridTextBoxColumn16 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents SqlDeleteCommand2 As System.Data.SqlClient.SqlCommand
    ''' <summary>
    ''' The partner button is paired with PartnerMenu, a C1ContextMenu, and with the
    ''' read-only-looking c_client_Name box that shows a name.
    ''' </summary>
    Friend WithEvents PartnerBTN As System.Windows.Forms.Button
    Friend WithEvents SqlSelectCommand4 As System.Data.SqlClient.SqlCommand
    Friend WithEvents PartnerMenu As C1.Win.C1Command.C1ContextMenu
    Friend WithEvents SqlInsertCommand4 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand4 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand2 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand4 As System.Data.SqlClient.SqlCommand
    Friend WithEvents c_client_Name As System.Windows.Forms.TextBox
    Friend WithEvents DataGridTextBoxColumn4 As System.Windows.Forms.DataGridTextBoxColumn
    ''' <summary>
    ''' TransStageView wraps the stage rows that TransStageDA loads.
    ''' </summary>
    Friend WithEvents TransStageView As System.Data.DataView
    Friend WithEvents SqlSelectCommand2 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand2 As System.Data.SqlClient.SqlCommand

    ''' <summary>
    ''' This is the container the Windows Forms designer pattern uses to track non-visual
    ''' components. It is Nothing until assigned, and being Private it is reachable only from this
    ''' class's own parts.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

#Region " Include Sql commands "

    ' Busz típusok az ülésrendhez
    Private Const SqlBusType As String = _
        "SELECT bustype_UniId, bustype_Name, bustype_MaxSpace, " & _
        "bustype_lower_UniId, bustype_UpperDeck FROM istBustype AS b " & _
        "WHERE " & _
        "(SELECT COUNT(*) FROM istBusType WHERE bustype_lower_UniId=b.bustype_UniId AND bustype_SysActive=1)" & _
        "=0 AND " & _
        "bustype_SysActive=1 ORDER BY bustype_Name"

    ''' <summary>
    ''' This counts occupied seats on every active contingent of one line, joining seats to
    ''' contingents through seat_transcont_UniId. A seat counts only when seat_respass_UniId is
    ''' above zero, so zero or NULL ids are left out. For example, one contingent with 3 occupied
    ''' seats and another with none gives 3. Seats under an inactive contingent are never counted.
    ''' COUNT(*) returns 0 when nothing matches.
    ''' </summary>
    Private Const SqlPassengersOnSeats As String = _
        "SELECT COUNT(*) FROM istSeat, istTransportCont " & _
        "WHERE " & _
        "seat_transcont_UniId=transcont_UniId " & _
        "AND seat_respass_UniId>0 " & _
        "AND transcont_transline_UniId=@transline_UniId " & _
        "AND transcont_SysActive=1 AND seat_SysActive=1"

    ''' <summary>
    ''' This is the per-contingent version of the line-wide count. It has no join to
    ''' istTransportCont, so only the seat's own SysActive flag filters rows and the contingent's
    ''' flag is not checked. Two occupied active seats on the contingent return 2.
    ''' </summary>
    Private Const SqlPassengersOnSeatsByTransportCont As String = _
        "SELECT COUNT(*) FROM istSeat " & _
        "WHERE " & _
        "seat_transcont_UniId=@transcont_UniId " & _
        "AND seat_respass_UniId>0 " & _
        "AND seat_SysActive=1"

    ''' <summary>
    ''' Walks line, active contingent, active reservation detail contingent, active detail and
    ''' active reservation. Every join requires SysActive=1, so a reservation reached through any
    ''' inactive link is not counted. Inner joins repeat rows when one line has several contingents
    ''' or details, so the number is a count of matched chains, not of reservations; compare it only
    ''' against zero. It returns 0 when no chain matches, and any nonzero value blocks deleting the
    ''' line.
    ''' </summary>
    Private Const SQL_IS_TRANSPORTLINE_ON_RESERVATION As String = _
         "SELECT ISNULL(COUNT(*),0) FROM istTransportLine " & _
         "INNER JOIN istTransportCont ON transcont_transline_UniId=transline_UniId " & _
         "AND transcont_SysActive=1 " & _
         "INNER JOIN istReservationDetailCont ON resdetcont_transcont_UniId=transcont_UniId " & _
         "AND resdetcont_SysActive=1 " & _
         "INNER JOIN istReservationDetail ON resdetcont_resdet_UniId=resdet_UniId " & _
         "AND resdet_SysActive=1 " & _
         "INNER JOIN istReservation ON resdet_res_TechId=res_TechId ANd res_SysActive=1 " & _
         "WHERE transline_SysActive=1 " & _
         "AND transline_UniId=@transline_UniId"

    ''' <summary>
    ''' This returns how many group rows point at the line. No SysActive condition is applied, so
    ''' every matching row counts. Any value above zero means the line appears in at least one
    ''' group.
    ''' </summary>
    Private Const SQL_IS_TRANSPORTLINE_IN_GROUP As String = _
       "SELECT COUNT(*) FROM istTransportLineGroup " & _
       "WHERE translinegroup_transline_UniId=@transline_UniId "

#End Region

#Region " Include Messages "

    ''' <summary>
    ''' These are user-facing Hungarian texts. This one belongs with SqlPassengersOnSeats, where the
    ''' whole line is checked.
    ''' </summary>
    Const MSG_PASSENGERS_ON_SEATS As String = "Az adott járathoz már van olyan ülésrend rendelve, amin van utas!"
    ''' <summary>
    ''' This belongs with SqlPassengersOnSeatsByTransportCont, where a single contingent is checked.
    ''' </summary>
    Const MSG_PASSENGERS_ON_SEATS_ON_TRANSPORTCONT As String = "Az adott közlekedés kontingenshez már van olyan ülésrend rendelve, amin van utas!"
    ''' <summary>
    ''' A Const with no access modifier in a class is Private, so these messages are only usable
    ''' inside this class. This text reports that no transport contingent has been marked for
    ''' deletion.
    ''' </summary>
    Const MSG_NO_DELETED_TRANSPORTCONT As String = "Nincs törlésre kijelölt közlekedés kontingens!"
    ''' <summary>
    ''' It is worded as a question, so a selection that mixes deletable and non-deletable
    ''' contingents needs a yes/no answer before going on.
    ''' </summary>
    Const MSG_NOTDELETABLE_TRANSPORTCONT_CONFIRM As String = "A törlendő közlekedés kontingensek között van olyan ami nem törölhető! Mindenképpen törölni akarja ezeket a kontingenseket?"

#End Region

#Region " Including CurrencyMangagers "

    'Busz típusok
    Dim busTypeCM As CurrencyManager

    'Kapacitások
    Dim transHeadCountCM As CurrencyManager

    ''' <summary>
    ''' This tracks the current row of the timetable detail list. It stays Nothing until it is
    ''' assigned from the form's binding context.
    ''' </summary>
    Dim transTimeTableDetailCM As CurrencyManager

#End Region

#Region " Including State variables "

    ''' <summary>
    ''' The station tab and the contingent tab each keep their own FormStates value. Putting one tab
    ''' into edit mode does not change the recorded state of the other.
    ''' </summary>
    Dim TransStation_State As FormStates
    ''' <summary>
    ''' Fields declared with Dim in a class are Private. Until assigned, this holds the FormStates
    ''' member whose value is zero.
    ''' </summary>
    Dim TransCont_State As FormStates

#End Region

#Region " Included template code members "

    ''' <summary>
    ''' Like the other managers in these regions, this is a plain field without WithEvents, so event
    ''' handlers cannot use Handles on it.
    ''' </summary>
    Dim TransContCM As System.Windows.Forms.CurrencyManager

    ''' <summary>
    ''' This field named Now shadows the Visual Basic Now function inside this class. An unqualified
    ''' Now here reads this field, not the clock. Until assigned it holds DateTime.MinValue.
    ''' </summary>
    Dim Now As DateTime


#End Region

End Class
