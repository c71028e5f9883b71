Option Strict Off
Option Explicit On

Imports Reservation.CaltaVik.Globals

''' <summary>
''' Imports a reservation held in a typed XML dataset into SQL Server by running stored procedures
''' for each table, all inside one transaction. StartParse opens the supplied connection, binds the
''' shared command to a new transaction and calls the save methods in parent-before-child order:
''' reservations, passengers, turns, passenger-turn links, details, then detail contents. Each save
''' method builds an EXEC statement as literal text from the row values. For tables that other rows
''' refer to, it records in a Hashtable the value the procedure returned against the ID the row
''' carried in the XML. Later methods translate their foreign keys through those tables, so the call
''' order is required. Any exception rolls back every statement and is rethrown, and the connection
''' is closed in every case.
''' </summary>
Public Class nu3b2bParser

    ''' <summary>
    ''' Typed dataset filled by the constructor and read, table by table, by each save method.
    ''' </summary>
    Dim dsReservation As ReservationXML
    ''' <summary>
    ''' Supplied by the caller and never opened here until StartParse, which opens it and closes it
    ''' again, so it must be closed when StartParse is called.
    ''' </summary>
    Dim sqlConn As SqlClient.SqlConnection
    ''' <summary>
    ''' Created in StartParse and attached to sqlCmd, so every statement from the six save methods
    ''' commits or rolls back as one unit.
    ''' </summary>
    Dim sqlTran As SqlClient.SqlTransaction
    ''' <summary>
    ''' One command object serves every statement; only CommandText changes between executions,
    ''' while the connection and transaction are set once in StartParse.
    ''' </summary>
    Dim sqlCmd As New SqlClient.SqlCommand
    ''' <summary>
    ''' Holds the statement for the current row; the save methods set it to an empty string to mean
    ''' that the row produces no statement.
    ''' </summary>
    Dim cmdTxt As String

    ''' <summary>
    ''' Maps each reservation's res_TechId from the XML to the value returned by
    ''' istReservationSP_Insert. SaveReservation fills it; the passenger, turn, passenger-turn and
    ''' detail saves read it.
    ''' </summary>
    Private ResIdMap As New Hashtable
    ''' <summary>
    ''' Maps respass_UniId from the XML to the inserted passenger's returned value; only
    ''' SaveResPassTurn reads it.
    ''' </summary>
    Private ResPassIdMap As New Hashtable
    ''' <summary>
    ''' Maps resturn_UniId from the XML to the inserted turn's returned value; read by both
    ''' SaveResPassTurn and SaveResDet.
    ''' </summary>
    Private ResTurnIdMap As New Hashtable
    ''' <summary>
    ''' Maps resdet_UniId from the XML to the inserted detail's returned value; read only for added
    ''' rows in SaveResDetCont.
    ''' </summary>
    Private ResDetIdMap As New Hashtable

    ''' <summary>
    ''' DataSet.ReadXml with a String argument reads from the file or URL that string names. The
    ''' connection is only stored here, so nothing touches the database until StartParse.
    ''' </summary>
    Public Sub New(ByVal xmlstr As String, ByVal Connection As SqlClient.SqlConnection)

        dsReservation = New ReservationXML()
        dsReservation.ReadXml(xmlstr)
        sqlConn = Connection

    End Sub

    Public Sub StartParse()

        Try
            ' Open throws if the connection is already open. On a first call sqlTran is then still
            ' Nothing, so the Catch skips the rollback.
            sqlConn.Open()
            sqlTran = sqlConn.BeginTransaction

            ' SqlClient refuses to run a command on a connection with a pending transaction unless
            ' the command's Transaction is set, so both assignments are needed before any save
            ' runs.
            sqlCmd.Connection = sqlConn
            sqlCmd.Transaction = sqlTran

            ' Order matters: each call fills the ID map that the following calls look up, so
            ' moving a call earlier makes its lookups miss and throw.
            SaveReservation()
            SaveResPass()
            SaveResTurn()
            SaveResPassTurn()
            SaveResDet()
            SaveResDetCont()

            ' Reached only if all six methods finished without an exception, so a partly imported
            ' reservation is never committed.
            sqlTran.Commit()
        Catch ex As Exception
            ' The failure may come from Open or BeginTransaction, before any transaction exists,
            ' hence the Nothing check.
            If sqlTran IsNot Nothing Then
                sqlTran.Rollback()
            End If
            Throw ex
        Finally
            ' Runs after both commit and rollback, returning the caller's connection to the closed
            ' state it was in before.
            If sqlConn.State <> ConnectionState.Closed Then
                sqlConn.Close()
            End If
        End Try


    End Sub

    ''' <summary>
    ''' Doubles each single quote so the value stays one T-SQL string literal when the caller wraps
    ''' it in quotes, e.g. O'Neil becomes O''Neil.
    ''' </summary>
    Private Function SqlText(ByVal value As String) As String
        Return Replace(value, "'", "''")
    End Function

    ''' <summary>
    ''' Inserts each reservation row marked as added and records the returned value in ResIdMap for
    ''' the child tables.
    ''' </summary>
    Private Function SaveReservation() As Boolean
        Dim res_client_TechId_TourOperator As Integer = 0
        Dim res_client_TechId_Sales As Integer = 0
        Dim ResId As Integer = 0
        ' The row state comes from the res_RowState column carried in the XML, not from the
        ' DataRow's own RowState, and is compared with DataRowState values.
        For Each ReservationRow As ReservationXML.istReservationRow In dsReservation.istReservation.Rows
            Select Case ReservationRow.res_RowState
                Case DataRowState.Added
                    ' The tour operator and sales IDs in the XML are not used directly; each is
                    ' replaced by the client_TechId of the active istClient row whose
                    ' client_trag_UniId equals it.
                    res_client_TechId_TourOperator = ExecuteScalar("SELECT client_TechId FROM istClient WHERE client_SysActive = 1 AND client_trag_UniId = " & ReservationRow.res_client_TechId_TourOperator.ToString, Nothing, False)
                    res_client_TechId_Sales = ExecuteScalar("SELECT client_TechId FROM istClient WHERE client_SysActive = 1 AND client_trag_UniId = " & ReservationRow.res_client_TechId_Sales.ToString, Nothing, False)
                    ' Decimals go through ToString, which uses the current culture; replacing the
                    ' comma turns 1234,5 into 1234.5 so T-SQL reads it as a number. Booleans
                    ' become 1 or 0, and text values are quoted after SqlText.
                    cmdTxt = "EXEC istReservationSP_Insert @res_SysActive = 1, @res_TechId = 0, @res_client_TechId_TourOperator = " & res_client_TechId_TourOperator.ToString & _
                                        ", @res_client_TechId_Sales = " & res_client_TechId_Sales.ToString & _
                                        ", @res_user_TechId = 25, @res_office_TechId = 1, @res_curr_UniId = " & ReservationRow.res_curr_UniId.ToString & _
                                        ", @res_client_TechId = " & ReservationRow.res_client_TechId.ToString & ", @res_resstat_UniId = " & ReservationRow.res_resstat_UniId.ToString & _
                                        ", @res_restype_UniId = 3, @res_program_UniId = " & ReservationRow.res_program_UniId.ToString & ", @res_catalog_UniId = " & ReservationRow.res_catalog_UniId.ToString & _
                                        ", @res_transtype_UniId = " & ReservationRow.res_transtype_UniId.ToString & _
                                        ", @res_Number = '', @res_NumberSales = '" & SqlText(ReservationRow.res_NumberSales) & "', @res_PositionNumber = '" & SqlText(ReservationRow.res_PositionNumber) & "', @res_DateFrom = " & Date2SqlStr(ReservationRow.res_DateFrom) & _
                                        ", @res_DateTo = " & Date2SqlStr(ReservationRow.res_DateTo) & ", @res_BookingDate = " & Date2SqlStr(ReservationRow.res_BookingDate) & _
                                        ", @res_ConditionalDate = " & Date2SqlStr(ReservationRow.res_ConditionalDate) & ", @res_DeadlineDate = " & Date2SqlStr(ReservationRow.res_DeadlineDate) & _
                                        ", @res_Adult = " & ReservationRow.res_Adult.ToString & ", @res_Child = " & ReservationRow.res_Child.ToString & ", @res_Infant = " & ReservationRow.res_Infant.ToString & _
                                        ", @res_Comment = '" & SqlText(ReservationRow.res_Comment) & "', @res_Price = " & ReservationRow.res_Price.ToString.Replace(",", ".") & ", @res_Margin = " & ReservationRow.res_Margin.ToString.Replace(",", ".") & _
                                        ", @res_Brokerage = " & ReservationRow.res_Brokerage.ToString.Replace(",", ".") & ", @res_Discount = " & ReservationRow.res_Discount.ToString.Replace(",", ".") & _
                                        ", @res_ContractPrinted = " & IIf(ReservationRow.res_ContractPrinted, "1", "0") & ", @res_VoucherPrinted = " & IIf(ReservationRow.res_VoucherPrinted, "1", "0") & _
                                        ", @res_OrderFormPrinted = " & IIf(ReservationRow.res_OrderFormPrinted, "1", "0") & ", @res_TravCondPrinted = " & IIf(ReservationRow.res_TravCondPrinted, "1", "0") & _
                                        ", @res_TravelTicketPrinted = " & IIf(ReservationRow.res_TravelTicketPrinted, "1", "0") & ", @res_ClientName = '" & SqlText(ReservationRow.res_ClientName) & _
                                        "', @res_ClientPostCode = '" & SqlText(ReservationRow.res_ClientPostCode) & "', @res_ClientCity = '" & SqlText(ReservationRow.res_ClientCity) & _
                                        "', @res_ClientAddress = '" & SqlText(ReservationRow.res_ClientAddress) & "', @res_ClientCountry_UniId = " & ReservationRow.res_ClientCountry_UniId.ToString & _
                                        ", @res_ClientPhone = '" & SqlText(ReservationRow.res_ClientPhone) & "', @res_ClientMobile = '" & SqlText(ReservationRow.res_ClientMobile) & _
                                        "', @res_ClientFax = '" & SqlText(ReservationRow.res_ClientFax) & "', @res_ClientMail = '" & SqlText(ReservationRow.res_ClientMail) & _
                                        "', @res_Program = '" & SqlText(ReservationRow.res_Program) & "', @res_ConfirmationPrinted = " & IIf(ReservationRow.res_ConfirmationPrinted, "1", "0") & ", @res_SubNumber = '" & SqlText(ReservationRow.res_SubNumber) & _
                                        "', @res_admin_TechId = " & ReservationRow.res_admin_TechId.ToString & ", @res_orgstatus_UniId = " & ReservationRow.res_orgstatus_UniId.ToString & _
                                        ", @res_Several = " & IIf(ReservationRow.res_Several, "1", "0") & ", @res_Accomodation = '" & SqlText(ReservationRow.res_Accomodation) & _
                                        "', @res_ResellerAgent = " & IIf(ReservationRow.res_ResellerAgent, "1", "0") & ", @res_ResellerConsignee = " & IIf(ReservationRow.res_ResellerConsignee, "1", "0") & _
                                        ", @res_media_UniId = " & ReservationRow.res_media_UniId.ToString & ", @res_StornoInsurance = " & IIf(ReservationRow.res_StornoInsurance, "1", "0") & _
                                        ", @res_OnlyTransport = " & IIf(ReservationRow.res_OnlyTransport, "1", "0")

                ' Modified, deleted and other reservation rows produce no statement, so existing
                ' reservations are never changed by this method.
                Case DataRowState.Modified
                    cmdTxt = ""
                Case DataRowState.Deleted
                    cmdTxt = ""
                Case Else
                    cmdTxt = ""

            End Select
            If cmdTxt <> "" Then
                sqlCmd.CommandText = cmdTxt
                ' ExecuteScalar returns the first column of the procedure's first row. If there is
                ' no row, CInt(Nothing) gives 0 and 0 is mapped; a DBNull value makes CInt throw,
                ' which rolls everything back.
                ResId = CInt(sqlCmd.ExecuteScalar)
                ' With duplicate res_TechId values, the later row is still inserted but only the
                ' first returned value is kept, so all children attach to the first reservation.
                If ResIdMap.Contains(ReservationRow.res_TechId) = False Then
                    ResIdMap.Add(ReservationRow.res_TechId, ResId)
                End If
            End If
        Next ReservationRow
    End Function

    ''' <summary>
    ''' Inserts added passenger rows; must run after SaveReservation because it reads ResIdMap.
    ''' </summary>
    Private Function SaveResPass() As Boolean
        Dim ResPassId As Integer = 0
        For Each ReservationPassengerRow As ReservationXML.istReservationPassengerRow In dsReservation.istReservationPassenger.Rows
            Select Case ReservationPassengerRow.respass_RowState
                Case DataRowState.Added
                    ' A Hashtable indexer returns Nothing for an absent key, and ToString on
                    ' Nothing throws. A passenger whose reservation was not added in the same XML
                    ' therefore aborts the whole import. respass_pass_TechId is passed through
                    ' untranslated.
                    cmdTxt = "EXEC istReservationPassengerSP_Insert @respass_pass_TechId = " & ReservationPassengerRow.respass_pass_TechId.ToString & _
                             ", @respass_res_TechId = " & ResIdMap(ReservationPassengerRow.respass_res_TechId).ToString & _
                             ", @respass_Name = '" & SqlText(ReservationPassengerRow.respass_Name) & "', @respass_DateOfBirth = " & Date2SqlStr(ReservationPassengerRow.respass_DateOfBirth) & _
                             ", @respass_Child = " & IIf(ReservationPassengerRow.respass_Child, "1", "0") & ", @respass_Main = " & IIf(ReservationPassengerRow.respass_Main, "1", "0") & _
                             ", @respass_SysActive = 1, @respass_mister_UniId = " & ReservationPassengerRow.respass_mister_UniId.ToString & _
                             ", @respass_accom_UniId = " & ReservationPassengerRow.respass_accom_UniId.ToString & _
                             ", @respass_insdet_UniId = 0"
                Case DataRowState.Modified
                    cmdTxt = ""
                Case DataRowState.Deleted
                    cmdTxt = ""
                Case Else
                    cmdTxt = ""

            End Select
            If cmdTxt <> "" Then
                sqlCmd.CommandText = cmdTxt
                ResPassId = CInt(sqlCmd.ExecuteScalar)
                ' Keyed by respass_UniId because SaveResPassTurn refers to passengers by that
                ' column. As in SaveReservation, a duplicate key keeps the first value.
                If ResPassIdMap.Contains(ReservationPassengerRow.respass_UniId) = False Then
                    ResPassIdMap.Add(ReservationPassengerRow.respass_UniId, ResPassId)
                End If
            End If
        Next ReservationPassengerRow
    End Function

    ''' <summary>
    ''' Inserts added turn rows under their translated reservation and maps their IDs for
    ''' SaveResPassTurn and SaveResDet.
    ''' </summary>
    Private Function SaveResTurn() As Boolean
        Dim resturn_UniId As Integer = 0
        For Each ReservationTurnRow As ReservationXML.istReservationTurnRow In dsReservation.istReservationTurn.Rows
            Select Case ReservationTurnRow.resturn_RowState
                Case DataRowState.Added
                    cmdTxt = "EXEC istReservationTurnSP_Insert @resturn_res_TechId = " & ResIdMap(ReservationTurnRow.resturn_res_TechId).ToString & _
                            ", @resturn_Name = '" & SqlText(ReservationTurnRow.resturn_Name) & "', @resturn_DateFrom = " & Date2SqlStr(ReservationTurnRow.resturn_DateFrom) & _
                            ", @resturn_DateTo = " & Date2SqlStr(ReservationTurnRow.resturn_DateTo) & _
                            ", @resturn_SysActive = 1, @resturn_HeadCount = " & ReservationTurnRow.resturn_HeadCount.ToString

                Case DataRowState.Modified
                    cmdTxt = ""
                Case DataRowState.Deleted
                    cmdTxt = ""
                Case Else
                    cmdTxt = ""

            End Select
            If cmdTxt <> "" Then
                sqlCmd.CommandText = cmdTxt
                ' The local variable receives the procedure's returned value and is unrelated to
                ' the row's resturn_UniId column, which serves as the map key.
                resturn_UniId = CInt(sqlCmd.ExecuteScalar)
                If ResTurnIdMap.Contains(ReservationTurnRow.resturn_UniId) = False Then
                    ResTurnIdMap.Add(ReservationTurnRow.resturn_UniId, resturn_UniId)
                End If
            End If
        Next ReservationTurnRow

    End Function

    ''' <summary>
    ''' Links passengers to turns. It needs ResIdMap, ResPassIdMap and ResTurnIdMap, so it must run
    ''' after the three methods that fill them. Nothing later refers to these rows, so no map is
    ''' kept.
    ''' </summary>
    Private Function SaveResPassTurn() As Boolean
        For Each ResPassTurnRow As ReservationXML.istReservationPassengerTurnRow In dsReservation.istReservationPassengerTurn.Rows
            Select Case ResPassTurnRow.respassturn_RowState
                Case DataRowState.Added
                    ' All three foreign keys are translated. If the reservation, passenger or turn
                    ' was not added in the same XML, the lookup yields Nothing and ToString
                    ' throws, rolling back the import.
                    cmdTxt = "EXEC istReservationPassengerTurnSP_Insert @respassturn_SysActive = 1, @respassturn_res_TechId = " & ResIdMap(ResPassTurnRow.respassturn_res_TechId).ToString & _
                         ", @respassturn_respass_UniId = " & ResPassIdMap(ResPassTurnRow.respassturn_respass_UniId).ToString & _
                         ", @respassturn_resturn_UniId = " & ResTurnIdMap(ResPassTurnRow.respassturn_resturn_UniId).ToString & _
                         ", @respassturn_accom_UniId = " & ResPassTurnRow.respassturn_accom_UniId.ToString & _
                         ", @respassturn_roomtype_UniId = " & ResPassTurnRow.respassturn_roomtype_UniId.ToString & _
                         ", @respassturn_supply_UniId = " & ResPassTurnRow.respassturn_supply_UniId.ToString & _
                         ", @respassturn_transtype_UniId = " & ResPassTurnRow.respassturn_transtype_UniId.ToString
                Case DataRowState.Modified
                    cmdTxt = ""
                Case DataRowState.Deleted
                    cmdTxt = ""
                Case Else
                    cmdTxt = ""

            End Select
            If cmdTxt <> "" Then
                sqlCmd.CommandText = cmdTxt
                ' The scalar result is discarded; ExecuteScalar only serves to run the procedure.
                sqlCmd.ExecuteScalar()
            End If
        Next ResPassTurnRow
    End Function

    ''' <summary>
    ''' Inserts added detail rows and maps their IDs for SaveResDetCont; reads both ResIdMap and
    ''' ResTurnIdMap, so it must follow SaveResTurn.
    ''' </summary>
    Private Function SaveResDet() As Boolean
        Dim resdet_UniId As Integer = 0
        For Each ResDetRow As ReservationXML.istReservationDetailRow In dsReservation.istReservationDetail.Rows
            Select Case ResDetRow.resdet_RowState
                Case DataRowState.Added
                    ' Each detail's resdet_resturn_UniId must name a turn added in the same XML,
                    ' otherwise the ResTurnIdMap lookup throws. For resdet_Generated, IIf yields
                    ' the integers 1 or 0, which concatenation turns into the same text as the
                    ' quoted 1 and 0 elsewhere.
                    cmdTxt = "EXEC istReservationDetailSP_Insert @resdet_res_TechId = " & ResIdMap(ResDetRow.resdet_res_TechId).ToString & _
                             ", @resdet_progserv_UniId = " & ResDetRow.resdet_progserv_UniId.ToString & _
                             ", @resdet_Name = '" & SqlText(ResDetRow.resdet_Name) & "', @resdet_PriceGross = " & ResDetRow.resdet_PriceGross.ToString.Replace(",", ".") & _
                             ", @resdet_Margin = " & ResDetRow.resdet_Margin.ToString.Replace(",", ".") & ", @resdet_Brokerage = " & ResDetRow.resdet_Brokerage.ToString.Replace(",", ".") & _
                             ", @resdet_Person = " & ResDetRow.resdet_Person.ToString & ", @resdet_Amount = " & ResDetRow.resdet_Amount.ToString & _
                             ", @resdet_PriceSum = " & ResDetRow.resdet_PriceSum.ToString.Replace(",", ".") & ", @resdet_Discount = " & ResDetRow.resdet_Discount.ToString.Replace(",", ".") & _
                             ", @resdet_SysActive = 1, @resdet_PriceVAT = " & ResDetRow.resdet_PriceVAT.ToString.Replace(",", ".") & ", @resdet_unittype_UniId = " & ResDetRow.resdet_unittype_UniId.ToString & _
                             ", @resdet_DateFrom = " & Date2SqlStr(ResDetRow.resdet_DateFrom) & ", @resdet_DateTo = " & Date2SqlStr(ResDetRow.resdet_DateTo) & _
                             ", @resdet_accom_UniId = " & ResDetRow.resdet_accom_UniId.ToString & ", @resdet_transgroup_UniId = " & ResDetRow.resdet_transgroup_UniId.ToString & _
                             ", @resdet_supply_UniId = " & ResDetRow.resdet_supply_UniId.ToString & ", @resdet_realizeservice_TechId = " & ResDetRow.resdet_realizeservice_TechId.ToString & _
                             ", @resdet_client_TechId = " & ResDetRow.resdet_client_TechId.ToString & ", @resdet_DiscountPercent = " & ResDetRow.resdet_Discount.ToString.Replace(",", ".") & _
                             ", @resdet_DiscountPercentBit = " & IIf(ResDetRow.resdet_DiscountPercentBit, "1", "0") & ", @resdet_BrokeragePercent = " & ResDetRow.resdet_BrokeragePercent.ToString.Replace(",", ".") & _
                             ", @resdet_BrokeragePercentBit = " & IIf(ResDetRow.resdet_BrokeragePercentBit, "1", "0") & ", @resdet_SupplyPrice = " & ResDetRow.resdet_SupplyPrice.ToString.Replace(",", ".") & _
                             ", @resdet_servprice_UniId = " & ResDetRow.resdet_servprice_UniId.ToString & ", @resdet_Invoiceable = " & _
                             IIf(ResDetRow.resdet_Invoiceable, "1", "0") & ", @resdet_Insured = " & IIf(ResDetRow.resdet_Insured, "1", "0") & ", @resdet_Generated = " & IIf(ResDetRow.resdet_Generated, 1, 0) & _
                             ", @resdet_resturn_UniId = " & ResTurnIdMap(ResDetRow.resdet_resturn_UniId).ToString & _
                             ", @resdet_accomroomtype_UniId = " & ResDetRow.resdet_accomroomtype_UniId.ToString & ", @resdet_supplycurr_UniId = " & ResDetRow.resdet_supplycurr_UniId.ToString & _
                               ", @resdet_ForeignName = '" & SqlText(ResDetRow.resdet_ForeignName) & "'"
                Case DataRowState.Modified
                    cmdTxt = ""
                Case DataRowState.Deleted
                    cmdTxt = ""
                Case Else
                    cmdTxt = ""

            End Select
            If cmdTxt <> "" Then
                sqlCmd.CommandText = cmdTxt
                resdet_UniId = CInt(sqlCmd.ExecuteScalar)
                ' Keyed by resdet_UniId because detail contents refer to details by that column; a
                ' duplicate key keeps the first value.
                If ResDetIdMap.Contains(ResDetRow.resdet_UniId) = False Then
                    ResDetIdMap.Add(ResDetRow.resdet_UniId, resdet_UniId)
                End If
            End If
        Next ResDetRow
    End Function

    ''' <summary>
    ''' Unlike the other save methods, this one acts on added, modified and deleted rows. It runs
    ''' last because added rows need ResDetIdMap.
    ''' </summary>
    Private Function SaveResDetCont() As Boolean
        For Each ResDetContRow As ReservationXML.istReservationDetailContRow In dsReservation.istReservationDetailCont.Rows
            Select Case ResDetContRow.resdetcont_RowState
                Case DataRowState.Added
                    ' Added rows translate resdetcont_resdet_UniId through ResDetIdMap, so their
                    ' detail must have been added in the same XML.
                    cmdTxt = "EXEC istReservationDetailContSP_Insert @resdetcont_SysActive = 1, @resdetcont_resdet_UniId = " & ResDetIdMap(ResDetContRow.resdetcont_resdet_UniId).ToString & _
                             ", @resdetcont_transcont_UniId = " & ResDetContRow.resdetcont_transcont_UniId.ToString & _
                             ", @resdetcont_transstage_UniId = " & ResDetContRow.resdetcont_transstage_UniId.ToString & ", @resdetcont_HeadCount = " & ResDetContRow.resdetcont_HeadCount.ToString & _
                             ", @resdetcont_accomcont_UniId = " & ResDetContRow.resdetcont_accomcont_UniId.ToString & ", @resdetcont_Amount = " & ResDetContRow.resdetcont_Amount.ToString & _
                             ", @resdetcont_headcont_UniId = " & ResDetContRow.resdetcont_headcont_UniId.ToString & ", @resdetcont_Requested = " & ResDetContRow.resdetcont_Requested.ToString & _
                             ", @resdetcont_Request = " & ResDetContRow.resdetcont_Request.ToString & ", @resdetcont_CheckCont = 1"
                Case DataRowState.Modified
                    ' Modified rows pass resdetcont_resdet_UniId and resdetcont_UniId unchanged,
                    ' so these must already be database IDs. The same resdetcont_UniId is sent as
                    ' both @Original_resdetcont_UniId and @resdetcont_UniId.
                    cmdTxt = "EXEC istReservationDetailContSP_Update @resdetcont_SysActive = 1, @resdetcont_resdet_UniId = " & ResDetContRow.resdetcont_resdet_UniId.ToString & _
                             ", @resdetcont_transcont_UniId = " & ResDetContRow.resdetcont_transcont_UniId.ToString & _
                             ", @resdetcont_transstage_UniId = " & ResDetContRow.resdetcont_transstage_UniId.ToString & ", @resdetcont_HeadCount = " & ResDetContRow.resdetcont_HeadCount.ToString & _
                             ", @resdetcont_accomcont_UniId = " & ResDetContRow.resdetcont_accomcont_UniId.ToString & ", @resdetcont_Amount = " & ResDetContRow.resdetcont_Amount.ToString & _
                             ", @Original_resdetcont_UniId = " & ResDetContRow.resdetcont_UniId.ToString & _
                             ", @resdetcont_UniId = " & ResDetContRow.resdetcont_UniId.ToString & ", @resdetcont_headcont_UniId = " & ResDetContRow.resdetcont_headcont_UniId.ToString & _
                             ", @resdetcont_Requested  = " & ResDetContRow.resdetcont_Requested.ToString & ", @resdetcont_Request  = " & ResDetContRow.resdetcont_Request.ToString & _
                             ", @resdetcont_Deleted  = 0 , @resdetcont_CheckCont = 1"
                Case DataRowState.Deleted
                    ' Deleted rows are identified only by their resdetcont_UniId as sent, with no
                    ' map lookup, so they do not depend on any detail added in this import.
                    cmdTxt = "EXEC istReservationDetailContSP_Delete @Original_resdetcont_UniId = " & ResDetContRow.resdetcont_UniId.ToString & _
                             ", @resdetcont_CheckCont = 1"
                Case Else
                    cmdTxt = ""

            End Select
            If cmdTxt <> "" Then
                sqlCmd.CommandText = cmdTxt
                ' As in SaveResPassTurn, the returned value is ignored because no later step
                ' refers to detail contents.
                sqlCmd.ExecuteScalar()
            End If
        Next ResDetContRow
    End Function

End Class
