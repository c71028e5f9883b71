' Turns BSP ticket rows that have no supplier link yet into generated supplier invoices. A
' "Generate" command loads the candidate rows, sorts them and walks them once. Each run of
' consecutive rows that share IATA code, BSP month, airline code and the ticket's raw position
' number becomes one supplier header, filled by FillSupplierRow, with one detail per ticket,
' filled by FillSupplierDetailRow. A header whose net or gross total is zero is reverted. A saved
' header stamps its id onto the BSP rows collected for it. All supplier writes share one
' transaction, which is committed at the end or rolled back on cancel or error, and progress goes
' out through NotifyAll.
Imports System.Data.SqlClient
Imports CaltaVik
Imports CaltaVik.Enums
Imports Finance.SupplierDS

Public Class BSPModel
    Inherits AbstractModel

    ''' <summary>
    ''' Candidates are rows not of transaction type 1, not yet linked to a supplier (null or 0) and
    ''' with a non-zero net price. Their ticket must also be invoiced according to the database
    ''' function, carry a non-empty position number on some flight ticket, or be flagged
    ''' ft_NotInvoice. ft_PositionNumber is selected so that SORT_BSP can order by it.
    ''' </summary>
    Private Const SQL_BSP_SELECT As String = _
        "SELECT bsp_UniId ,bsp_bsptranstype_UniId, bsp_FlightTicketNumber, bsp_AirlineCode, bsp_IATACode,    " & _
            "bsp_PriceNet, bsp_PriceGross, bsp_QUALARAPriceGross, bsp_Tax, bsp_Commission, bsp_CommissionRate,    " & _
            "dbo.GetDateOnly(bsp_MakeoutDate) AS bsp_MakeoutDate, bsp_QUALARA, bsp_Month, bsp_Line, bsp_CancelationPenalty,    " & _
            "bsp_supp_UniId, (SELECT TOP 1 ft_PositionNumber FROM istFlightTicket WHERE ft_Number=bsp_FlightTicketNumber AND ft_PositionNumber<>'') AS ft_PositionNumber " & _
            "FROM istBSP WHERE bsp_bsptranstype_UniId<>1 AND (bsp_supp_UniId IS NULL OR bsp_supp_UniId=0) AND bsp_PriceNet<>0 AND (dbo.IsFlightTicketInvoiced(bsp_FlightTicketNumber)=1 " & _
            "OR ((SELECT COUNT(*) FROM istFlightTicket WHERE ft_Number=bsp_FlightTicketNumber AND ft_PositionNumber<>'')>0 /*AND bsp_Month>='07/01/07'*/) OR " & _
            "(SELECT COUNT(*) FROM istFlightTicket WHERE ft_Number=bsp_FlightTicketNumber AND ft_NotInvoice=1)>0)"

    ''' <summary>
    ''' Placeholders in these constants are replaced as plain text, not bound as parameters, so
    ''' every caller doubles single quotes in the value before substituting it.
    ''' </summary>
    Private Const SQL_GET_OFFICE_BY_IATA As String = _
        "SELECT ISNULL(office_UniId,0) FROM istOffice WHERE office_SysActive=1 AND office_IATA='@office_IATA'"

    Private Const SQL_GET_DEFAULTBSPPRETENCE_UNIID As String = _
        "SELECT center_DefaultBSPPretence_UniId FROM istCenter WHERE center_SysActive=1"

    Private Const SQL_GET_DEFAULTBSPWITHPOSITIONNUMBERPRETENCE_UNIID As String = _
        "SELECT ISNULL(center_DefaultBSPWithPositionNumberPretence_UniId,0) FROM istCenter WHERE center_SysActive=1"

    Private Const SQL_GET_DEFAULTBSPPRETENCE_PACKAGE As String = _
        "SELECT pretence_Package FROM istCenter INNER JOIN istPretence ON center_DefaultBSPPretence_UniId=pretence_UniId AND pretence_SysActive=1 WHERE center_SysActive=1"

    Private Const SQL_GET_DEFAULTBSPWITHPOSITIONNUMBERPRETENCE_PACKAGE As String = _
        "SELECT pretence_Package FROM istCenter INNER JOIN istPretence ON center_DefaultBSPWithPositionNumberPretence_UniId=pretence_UniId AND pretence_SysActive=1 WHERE center_SysActive=1"

    Private Const SQL_IS_POSITIONNUMBER_ON_FLIGHTTICKET As String = _
        "SELECT ISNULL(COUNT(*),0) FROM istFlightTicket WHERE ft_Number='@ft_Number' AND ft_PositionNumber<>''"

    ''' <summary>
    ''' Position numbers are read as "number/date". For "1234/240315" this returns "1234", and the
    ''' DateTo query below returns the six characters after the slash, "240315". With no slash the
    ''' length becomes -1, SQL Server rejects it, and the caller marks the failure as a wrong
    ''' position number.
    ''' </summary>
    Private Const SQL_GET_POSITIONNUMBER_FROM_FLIGHTTICKET As String = _
        "SELECT TOP 1 ISNULL(SUBSTRING(ft_PositionNumber,1,CHARINDEX('/',ft_PositionNumber)-1),'') AS PositionNumber FROM istFlightTicket WHERE ft_Number='@ft_Number' AND ft_PositionNumber<>''"

    Private Const SQL_GET_DATETO_FROM_FLIGHTTICKET As String = _
        "SELECT TOP 1 ISNULL(SUBSTRING(ft_PositionNumber,CHARINDEX('/',ft_PositionNumber)+1,6),'') AS DateTo FROM istFlightTicket WHERE ft_Number='@ft_Number' AND ft_PositionNumber<>''"

    ''' <summary>
    ''' Returns the whole raw value, which GenerateSupplier uses as a grouping key. Unlike the
    ''' queries above it does not skip empty position numbers.
    ''' </summary>
    Private Const SQL_GET_POSITIONNUMBER_AND_DATETO_FROM_FLIGHTTICKET As String = _
        "SELECT TOP 1 ISNULL(ft_PositionNumber,'') AS PositionNumber FROM istFlightTicket WHERE ft_Number='@ft_Number'"

    ''' <summary>
    ''' The surrounding % wildcards match any invoice detail whose name merely contains the ticket
    ''' number.
    ''' </summary>
    Private Const SQL_IS_FLIGHTTICKET_INVOICED As String = _
        "SELECT COUNT(*) FROM istInvoiceDetail WHERE invdet_Name LIKE '%@FlightTicketNumber%'"


    ''' <summary>
    ''' Puts the rows of one group next to each other, because GenerateSupplier only detects a group
    ''' change between consecutive rows.
    ''' </summary>
    Private Const SORT_BSP As String = "ft_PositionNumber, bsp_IATACode, bsp_Month, bsp_AirlineCode, bsp_FlightTicketNumber ASC"

    ''' <summary>
    ''' Used as a filter expression on the client's avail rows, not as a sort.
    ''' </summary>
    Private Const SORT_AVAIL As String = "avail_AvailType=0"

    Private Const FORM_NAME As String = "daldelorBSPGenerator"
    Private Const EVENTYPE_UNIID_BSP_GENERATE As Integer = 113

    Private Const ERROR_WRONG_POSITIONNUMBER As String = "Hiba! A pozíciószám nem megfelelő!"

    ''' <summary>
    ''' Set by the "Cancel" command or after a position-number error, and checked once per row by
    ''' the generation loop.
    ''' </summary>
    Private canceled As Boolean

    ''' <summary>
    ''' Reset to -1 when a run starts. The position-number helpers set it before rethrowing, so the
    ''' catch in GenerateSupplier can tell their failures from any other exception.
    ''' </summary>
    Private ErrorCode As Integer
    ''' <summary>
    ''' Handed in by a "SetSupplierTable" command and given to the supplier model when a run starts.
    ''' </summary>
    Private supplierTable As DataTable

    Private Enum ErrorCodes
        WrongPositionNumber = 0
    End Enum

    ''' <summary>
    ''' Uses zero for the office and user ids that end up on generated supplier rows.
    ''' </summary>
    Public Sub New(ByVal connection As SqlConnection)
        Me.New(connection, 0, 0, 0)
    End Sub

    ''' <summary>
    ''' Binds the model to the istBSP table and installs the filtered select, so Load reads only
    ''' candidate rows.
    ''' </summary>
    Public Sub New(ByVal connection As SqlConnection, ByVal officeTechId As Integer, ByVal userUniId As Integer, ByVal userTechId As Integer)
        MyBase.New(connection, officeTechId, userUniId, userTechId)
        DS = New BspDS
        Table = CType(DS, BspDS).istBSP
        canceled = False
        DataAdapter.SelectCommand.CommandText = SQL_BSP_SELECT
        Me.GenerateSqlCommands = True
    End Sub

    ''' <summary>
    ''' Dispatches on the "Cmd" entry and ignores unknown commands. "Generate" runs the whole
    ''' generation before this returns, and the function always returns False.
    ''' </summary>
    Public Overrides Function BeforeDoCommand(ByVal sender As Object, ByVal args As Hashtable) As Boolean
        If args.Contains("Cmd") Then
            Select Case CType(args.Item("Cmd"), String)
                Case "Generate"
                    GenerateSupplier()
                Case "Cancel"
                    canceled = True
                Case "SetSupplierTable"
                    supplierTable = CType(args.Item("SupplierTable"), DataTable)
            End Select
        End If
        Return False
    End Function

    ''' <summary>
    ''' Builds the date from yymmdd with century 20, so "240315" gives 2024-03-15. A short,
    ''' non-numeric or impossible value throws here. ErrorCode is then marked so the caller reports
    ''' a wrong position number, and the exception is rethrown.
    ''' </summary>
    Private Function GetDateToFromFlightTicket(ByVal flightTicketNumber As String) As Date
        Dim result As Date

        Try
            Dim sql As String = SQL_GET_DATETO_FROM_FLIGHTTICKET
            Dim positionNumber As String
            Dim dateTo As Date

            sql = sql.Replace("@ft_Number", Replace(flightTicketNumber, "'", "''"))
            positionNumber = CType(Globals.ExecuteScalar(sql, Connection, True), String)
            dateTo = New Date(CType("20" & positionNumber.Substring(0, 2), Integer), CType(positionNumber.Substring(2, 2), Integer), CType(positionNumber.Substring(4, 2), Integer))
            result = dateTo
        Catch e As Exception
            ErrorCode = ErrorCodes.WrongPositionNumber
            Throw
        End Try
        Return result
    End Function

    ''' <summary>
    ''' True when at least one invoice detail name contains the ticket number.
    ''' </summary>
    Private Function IsFlightTicketInvoiced(ByVal flightTicketNumber As String) As Boolean
        Dim sql As String = SQL_IS_FLIGHTTICKET_INVOICED

        sql = sql.Replace("@FlightTicketNumber", Replace(flightTicketNumber, "'", "''"))
        Return CType(Globals.ExecuteScalar(sql, Connection, False), Integer) > 0
    End Function

    ''' <summary>
    ''' Counts first, so a ticket with no non-empty position number returns "" without running the
    ''' substring query. Otherwise it returns the part before the slash.
    ''' </summary>
    Private Function GetPositionNumberFromFlightTicket(ByVal ft_Number As String) As String
        Dim result As String

        Try
            Dim sql As String = SQL_IS_POSITIONNUMBER_ON_FLIGHTTICKET

            sql = sql.Replace("@ft_Number", Replace(ft_Number, "'", "''"))
            If CType(Globals.ExecuteScalar(sql, Connection, True), Integer) <= 0 Then
                Return ""
            End If
            sql = SQL_GET_POSITIONNUMBER_FROM_FLIGHTTICKET
            sql = sql.Replace("@ft_Number", Replace(ft_Number, "'", "''"))
            result = CType(Globals.ExecuteScalar(sql, Connection, True), String)
        Catch e As Exception
            ErrorCode = ErrorCodes.WrongPositionNumber
            Throw
        End Try
        Return result
    End Function

    ''' <summary>
    ''' Any query failure is marked as a wrong position number before being rethrown, which stops
    ''' the whole run.
    ''' </summary>
    Private Function GetPositionNumberAndDateToFromFlightTicket(ByVal ft_Number As String) As String
        Dim result As String

        Try
            Dim sql As String = SQL_GET_POSITIONNUMBER_AND_DATETO_FROM_FLIGHTTICKET

            sql = sql.Replace("@ft_Number", Replace(ft_Number, "'", "''"))
            result = CType(Globals.ExecuteScalar(sql, Connection, True), String)
        Catch e As Exception
            ErrorCode = ErrorCodes.WrongPositionNumber
            Throw
        End Try
        Return result
    End Function

    ''' <summary>
    ''' Each default comes from the active center row, and the package flags follow the pretence
    ''' linked to that default.
    ''' </summary>
    Private Function GetDefaultBSPPretence_UniId() As Integer
        Return CType(Globals.ExecuteScalar(SQL_GET_DEFAULTBSPPRETENCE_UNIID, Connection, False), Integer)
    End Function

    Private Function GetDefaultBSPWithPositionNumberPretence_UniId() As Integer
        Return CType(Globals.ExecuteScalar(SQL_GET_DEFAULTBSPWITHPOSITIONNUMBERPRETENCE_UNIID, Connection, False), Integer)
    End Function

    Private Function GetDefaultBSPPretence_Package() As Boolean
        Return CType(Globals.ExecuteScalar(SQL_GET_DEFAULTBSPPRETENCE_PACKAGE, Connection, False), Boolean)
    End Function

    Private Function GetDefaultBSPWithPositionNumberPretence_Package() As Boolean
        Return CType(Globals.ExecuteScalar(SQL_GET_DEFAULTBSPWITHPOSITIONNUMBERPRETENCE_PACKAGE, Connection, False), Boolean)
    End Function

    ''' <summary>
    ''' Looks up the active office by its IATA code.
    ''' </summary>
    Private Function GetOfficeUniIdByIATA(ByVal IATACode As String) As Integer
        Dim sql As String = SQL_GET_OFFICE_BY_IATA

        sql = sql.Replace("@office_IATA", Replace(IATACode, "'", "''"))
        Return CType(Globals.ExecuteScalar(sql, Connection, False), Integer)
    End Function

    ''' <summary>
    ''' Numbers are "REP" plus digits. With no previous number the sequence starts at REP00001.
    ''' Otherwise the text after the first three characters is parsed, so "REP00041" gives 41, which
    ''' is incremented to 42 and filled with '0' to five characters. A non-numeric suffix throws.
    ''' </summary>
    Private Function GetSupplierOriginalNumber(ByVal lastSuppOriginalNumber As String) As String
        Dim result As String

        If lastSuppOriginalNumber = "" Then
            result = "REP00001"
        Else
            Dim num As Integer = CType(lastSuppOriginalNumber.Substring(3, lastSuppOriginalNumber.Length - 3), Integer)

            num += 1
            result = "REP" + Globals.FillRemainders(num.ToString, 5, AlignmentType.LeftAlign, "0"c, True)
        End If
        Return result
    End Function

    ''' <summary>
    ''' Returns the model positioned on the first active supplier client with a matching airline BSP
    ''' code, or Nothing when none matches.
    ''' </summary>
    Private Function GetClient(ByVal airlineBSPCode As String) As ClientModel
        Dim clientModel As New ClientModel(Connection)

        clientModel.Init()
        clientModel.Filters.Add("@client_SysActive", 1)
        clientModel.Filters.Add("@client_airline_BSPCode", airlineBSPCode)
        clientModel.Filters.Add("@client_Supplier", True)
        clientModel.FilteredLoad()
        If clientModel.MoveNext Then
            Return clientModel
        Else
            Return Nothing
        End If
    End Function

    ''' <summary>
    ''' Reads this model's CurrentRow, so it must be called while the generation loop sits on the
    ''' ticket being booked. Airline "125" and ticket "1234567890" give the detail position number
    ''' "1251234567890".
    ''' </summary>
    Private Sub FillSupplierDetailRow(ByVal supplierDetailDr As istSupplierDetailRow)
        Dim bspDr As BspDS.istBSPRow = CType(CurrentRow, BspDS.istBSPRow)

        If bspDr.bsp_QUALARA Then
            ' For QUALARA tickets only the commission, negated, is booked as net price. Other tickets
            ' book the full net price.
            supplierDetailDr.suppdet_NetPrice = -bspDr.bsp_Commission
        Else
            supplierDetailDr.suppdet_NetPrice = bspDr.bsp_PriceNet
        End If
        supplierDetailDr.suppdet_VATPrice = 0
        supplierDetailDr.suppdet_VAT_UniId = 8 '%
        supplierDetailDr.suppdet_PositionNumber = bspDr.bsp_AirlineCode + bspDr.bsp_FlightTicketNumber
    End Sub

    ''' <summary>
    ''' Also reads CurrentRow. The number chain runs through lastSuppOriginalNumber, which the
    ''' caller advances after each header is filled.
    ''' </summary>
    Private Sub FillSupplierRow(ByVal supplierDr As istSupplierRow, ByVal lastSuppOriginalNumber As String)
        Dim bspDr As BspDS.istBSPRow = CType(CurrentRow, BspDS.istBSPRow)

        supplierDr.supp_OriginalNumber = GetSupplierOriginalNumber(lastSuppOriginalNumber)
        supplierDr.supp_OriginalMakeOutDate = bspDr.bsp_MakeoutDate
        supplierDr.supp_MakeOutDate = Globals.SqlGetdate()
        supplierDr.supp_DeadlineDate = bspDr.bsp_MakeoutDate
        supplierDr.supp_curr_UniId = 1 'HUF
        supplierDr.supp_Detailed = True
        supplierDr.supp_VAT_UniId = 8 '%
        supplierDr.supp_VATPrice = 0
        supplierDr.supp_VATDate = bspDr.bsp_MakeoutDate
        supplierDr.supp_paymode_UniId = 2 'Sárga csekk
        supplierDr.supp_supptype_UniId = 1 'Repülőjegy
        supplierDr.supp_office_UniId = GetOfficeUniIdByIATA(bspDr.bsp_IATACode)
        supplierDr.supp_user_UniId = UserUniId
        supplierDr.supp_office_TechId_Cost = OfficeTechId
        supplierDr.supp_Generated = True
        supplierDr.supp_confirmed_user_TechId = UserTechId
        supplierDr.supp_ConfirmedDate = Globals.SqlGetdate()
        supplierDr.supp_PositionNumber = GetPositionNumberFromFlightTicket(bspDr.bsp_FlightTicketNumber)
        ' A non-empty position number selects the position-number pretence and takes the
        ' fulfilment date from the ticket's DateTo part. A malformed DateTo throws and aborts the
        ' run.
        If Not supplierDr.Issupp_PositionNumberNull AndAlso supplierDr.supp_PositionNumber <> "" Then
            supplierDr.supp_Package = GetDefaultBSPWithPositionNumberPretence_Package()
            supplierDr.supp_pretence_UniId = GetDefaultBSPWithPositionNumberPretence_UniId()
            supplierDr.supp_FulFilmentDate = GetDateToFromFlightTicket(bspDr.bsp_FlightTicketNumber)
            ' Falls back to the makeout date if the parsed date is the default Date value.
            If supplierDr.supp_FulFilmentDate = CType(Nothing, Date) Then
                supplierDr.supp_FulFilmentDate = bspDr.bsp_MakeoutDate
            End If
        Else
            supplierDr.supp_Package = GetDefaultBSPPretence_Package()
            supplierDr.supp_pretence_UniId = GetDefaultBSPPretence_UniId()
            ' Without a position number the fulfilment date is the last day of the BSP month, so a
            ' bsp_Month in February 2024 gives 2024-02-29.
            supplierDr.supp_FulFilmentDate = New Date(bspDr.bsp_Month.Year, bspDr.bsp_Month.Month, Date.DaysInMonth(bspDr.bsp_Month.Year, bspDr.bsp_Month.Month))
        End If

        ' When no matching client exists, the header gets the fixed name "EGYEB" and no client
        ' link or address.
        Dim clientModel As ClientModel = GetClient(bspDr.bsp_AirlineCode)
        If Not clientModel Is Nothing Then
            Dim clientDr As ClientDS.istClientRow = CType(clientModel.CurrentRow, ClientDS.istClientRow)

            If clientModel.Count > 0 Then
                'HA MEGVAN A KLIENS....
                supplierDr.supp_Name = clientDr.client_Name
                supplierDr.supp_client_UniId = clientDr.client_UniId
                Dim availModel As AvailModel = clientModel.Avail
                If Not availModel Is Nothing Then
                    ' The filter is set after MoveNext has already positioned the avail model, and
                    ' the address is read from CurrentRow at that point.
                    If availModel.MoveNext() Then
                        availModel.FilterExpr = SORT_AVAIL
                        Dim availDr As CaltaVik.BaseDataSet.objAvailRow = CType(availModel.CurrentRow, CaltaVik.BaseDataSet.objAvailRow)

                        supplierDr.supp_PostCode = availDr.avail_PostCode
                        supplierDr.supp_City = availDr.avail_City
                        supplierDr.supp_country_UniId = availDr.avail_Country
                        supplierDr.supp_Address = availDr.avail_Address
                    End If
                End If
            End If
        Else
            supplierDr.supp_Name = "EGYEB"
        End If
    End Sub

    ''' <summary>
    ''' Runs the whole generation: it notifies progress, loads and sorts the BSP rows, then builds,
    ''' saves or reverts one supplier header per group inside a single transaction.
    ''' </summary>
    Private Sub GenerateSupplier()
        Dim bspDr As BspDS.istBSPRow
        Dim keys As New Hashtable

        ' The first notice is sent with a count of 0 before loading. It is repeated with the real
        ' row count once Load has run.
        keys.Add("Cmd", "InitProgressBar")
        keys.Add("Count", 0)
        keys.Add("StatusText", "Feldolgozás folyamatban...")
        NotifyAll(keys)

        ' The sort is applied after Load, and the loop below walks rows in SORT_BSP order.
        Load()
        SortExpr = SORT_BSP
        keys.Clear()
        keys.Add("Cmd", "InitProgressBar")
        keys.Add("Count", Count)
        keys.Add("StatusText", "Feldolgozás folyamatban...")
        NotifyAll(keys)

        Dim iataCode As String
        Dim makeoutDate As Date
        Dim airlineCode As String
        Dim positionNumber As String
        Dim lastSuppOriginalNumber As String
        Dim lastSuppUniId As Integer
        Dim supplierModel As New SupplierModel(Connection, OfficeTechId, UserUniId, UserTechId)
        Dim supplierDr As SupplierDS.istSupplierRow
        Dim supplierUniIds As ArrayList
        Dim bspDr2 As System.Data.DataRow

        supplierModel.Table = supplierTable
        lastSuppOriginalNumber = ""
        lastSuppUniId = 0
        iataCode = ""
        airlineCode = ""
        positionNumber = ""
        supplierModel.Init()
        ' The newest existing supplier seeds the REP numbering, so the numbers generated in this
        ' run continue from it.
        supplierModel.LoadLast()
        If supplierModel.MoveNext Then
            supplierDr = CType(supplierModel.CurrentRow, istSupplierRow)
            lastSuppOriginalNumber = supplierDr.supp_OriginalNumber
            lastSuppUniId = supplierDr.supp_UniId
        End If

        supplierUniIds = New ArrayList
        ' -1 matches no ErrorCodes value, so an exception that does not come from a
        ' position-number helper falls to Case Else.
        ErrorCode = -1
        supplierModel.BeginTransaction()
        Try
            ' canceled is read once per row, and a cancel stops the loop before the next row is
            ' handled.
            While MoveNext() And Not canceled
                bspDr = CType(CurrentRow, BspDS.istBSPRow)
                ' A new group starts on the first row or when any key differs from the previous
                ' row's. The position-number key costs one database query here and another at the
                ' end of each iteration.
                If IsFirst() OrElse iataCode <> bspDr.bsp_IATACode OrElse makeoutDate <> bspDr.bsp_Month OrElse airlineCode <> bspDr.bsp_AirlineCode OrElse _
                    GetPositionNumberAndDateToFromFlightTicket(bspDr.bsp_FlightTicketNumber) <> positionNumber Then
                    ' Closes the previous group. Totals are calculated and the contract price is
                    ' set to the gross price. The header is saved only if both net and gross
                    ' totals are non-zero; its id is then written onto every BSP row collected for
                    ' it and the BSP rows are saved. Otherwise the header is reverted and its rows
                    ' stay unlinked.
                    If Not IsFirst() Then
                        supplierModel.Calculate()
                        supplierDr = CType(supplierModel.CurrentRow, SupplierDS.istSupplierRow)
                        supplierDr.supp_ContractPrice = supplierDr.supp_Price
                        If supplierDr.supp_NetPrice <> 0 AndAlso supplierDr.supp_Price <> 0 Then
                            supplierModel.Save()
                            For Each bspDr2 In supplierUniIds
                                CType(bspDr2, BspDS.istBSPRow).bsp_supp_UniId = supplierDr.supp_UniId
                            Next
                            Save()
                            supplierUniIds.Clear()
                        Else
                            supplierModel.Revert()
                            supplierUniIds.Clear()
                        End If
                    End If
                    ' A new header takes the next number even if it is later reverted, so a
                    ' reverted header's number is not reused within the run.
                    supplierModel.Init()
                    supplierModel.Create()
                    supplierDr = CType(supplierModel.CurrentRow, SupplierDS.istSupplierRow)
                    'KITÖLTJÜK A SZÁLLÍTÓ FEJ ADATAIT
                    FillSupplierRow(supplierDr, lastSuppOriginalNumber)
                    lastSuppOriginalNumber = supplierDr.supp_OriginalNumber
                    supplierModel.SortExpr = "supp_UniId DESC"
                End If
                ' Each detail is saved immediately. The BSP row is only remembered here and gets
                ' its supplier id once the header is saved.
                If Not supplierModel.CurrentRow Is Nothing AndAlso bspDr.bsp_PriceNet <> 0 Then
                    Dim supplierDetailModel As SupplierDetailModel = supplierModel.SupplierDetail

                    supplierDetailModel.Create()
                    FillSupplierDetailRow(CType(supplierDetailModel.CurrentRow, istSupplierDetailRow))
                    supplierDetailModel.Save()
                    supplierUniIds.Add(CurrentRow)
                End If
                ' Keeps this row's keys for the comparison on the next row.
                bspDr = CType(CurrentRow, BspDS.istBSPRow)
                airlineCode = bspDr.bsp_AirlineCode
                iataCode = bspDr.bsp_IATACode
                makeoutDate = bspDr.bsp_Month
                positionNumber = GetPositionNumberAndDateToFromFlightTicket(bspDr.bsp_FlightTicketNumber)
                ' The last row has no successor to trigger a group change, so the final group is
                ' closed here in the same way, and the current row is also stamped directly.
                If Not HasNext() Then
                    supplierModel.Calculate()
                    supplierDr = CType(supplierModel.CurrentRow, SupplierDS.istSupplierRow)
                    supplierDr.supp_ContractPrice = supplierDr.supp_Price
                    If supplierDr.supp_NetPrice <> 0 AndAlso supplierDr.supp_Price <> 0 Then
                        supplierModel.Save()
                        bspDr = CType(CurrentRow, BspDS.istBSPRow)
                        bspDr.bsp_supp_UniId = supplierDr.supp_UniId
                        For Each bspDr2 In supplierUniIds
                            CType(bspDr2, BspDS.istBSPRow).bsp_supp_UniId = supplierDr.supp_UniId
                        Next
                        Save()
                        supplierUniIds.Clear()
                    Else
                        supplierModel.Revert()
                    End If
                End If
                keys.Clear()
                keys.Add("Cmd", "StepProgressBar")
                keys.Add("Count", Count)
                NotifyAll(keys)
            End While
            ' A cancel rolls back every supplier save of this run. Only a completed run commits
            ' and writes the log event.
            If canceled Then
                supplierModel.Rollback()
            Else
                supplierModel.Commit()
                Globals.WriteToLog(EVENTYPE_UNIID_BSP_GENERATE, FORM_NAME, "", "", "", "", Nothing)
            End If
        Catch e As Exception
            ' A wrong position number shows the failing ticket number, marks the run canceled and
            ' sends "Error". It returns early, so no "Cancel" or "StopProgressBar" notice follows.
            ' Any other exception is rethrown after the rollback.
            supplierModel.Rollback()
            Select Case ErrorCode
                Case ErrorCodes.WrongPositionNumber
                    MsgBox(ERROR_WRONG_POSITIONNUMBER + vbCrLf + "Repjegyszám: " + bspDr.bsp_FlightTicketNumber, MsgBoxStyle.Critical, "BSP-ből szállítói számla generálás!")
                    canceled = True
                    keys.Clear()
                    keys.Add("Cmd", "Error")
                    NotifyAll(keys)
                    Exit Sub
                Case Else
                    Throw
            End Select
        End Try
        ' A user cancel sends "Cancel" instead of the normal finish notice.
        If canceled Then
            keys.Clear()
            keys.Add("Cmd", "Cancel")
            NotifyAll(keys)
            Exit Sub
        End If
        keys.Clear()
        keys.Add("Cmd", "StopProgressBar")
        keys.Add("StatusText", "A feldolgozás befejeződött")
        NotifyAll(keys)
    End Sub
End Class
