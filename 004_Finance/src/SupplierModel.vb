' Keeps supplier invoice headers from the istSupplier table, together with a child
' SupplierDetailModel that holds the detail lines of the current header. The constructor sets up
' the typed dataset, the filter query and four stored-procedure commands on the data adapter.
' Load, FilteredLoad and Create keep the child model in step with the header. Save writes the
' header first, then stamps the header key onto every detail row and saves them. Pay turns the
' current header into a cash receipt through CashReceiptModel, and Calculate adds up the detail
' lines into the header totals. Revert and Calculate use the child model directly, so a load or
' Create must come first.
Imports System.Data.SqlClient
Imports CaltaVik
Public Class SupplierModel
    Inherits CaltaVik.AbstractModel

    ''' <summary>
    ''' Set as the text of the filter adapter's select command in the constructor. It is separate
    ''' from the paged stored-procedure select that InitSqlCommands builds.
    ''' </summary>
    Private Const SQL_SUPPLIER_SELECT As String = "SELECT * FROM istSupplier"
    ''' <summary>
    ''' LoadLast uses this query. It returns at most one row: the highest supp_UniId among rows
    ''' whose supp_OriginalNumber starts with REP. For example, 'REP0012' matches but 'XREP1' does
    ''' not. When nothing matches, the table ends up empty.
    ''' </summary>
    Private Const SQL_SUPPLIER_SELECT_LAST As String = "SELECT TOP 1 * FROM istSupplier WHERE supp_OriginalNumber LIKE 'REP%' ORDER BY supp_UniId DESC"

    ''' <summary>
    ''' Read once, from Globals.SqlGetdate, when the instance is constructed. It keeps that value
    ''' for the life of the instance and is not refreshed on each use.
    ''' </summary>
    Private NULL_DATE As DateTime = Globals.SqlGetdate

    ''' <summary>
    ''' Create assigns this field, and Load and FilteredLoad assign it when it is still Nothing.
    ''' Revert uses it without a null check, so Create or a load must have run on this instance
    ''' first. Save checks for Nothing and skips the detail step.
    ''' </summary>
    Private _supplierDetail As SupplierDetailModel
    ''' <summary>
    ''' Returns the field as it is, with no lazy creation. Load and FilteredLoad create the child
    ''' only when the header load returned at least one row. After a load that returns no rows, this
    ''' stays Nothing unless Create or an earlier load set it.
    ''' </summary>
    Public ReadOnly Property SupplierDetail() As SupplierDetailModel
        Get
            Return _supplierDetail
        End Get
    End Property

    ''' <summary>
    ''' Passes 0 for the office id and both user ids. Create, LoadSupplierDetail and Pay also build
    ''' their child models through a one-argument constructor, so those children get only the
    ''' connection.
    ''' </summary>
    Public Sub New(ByVal Connection As SqlConnection)
        Me.New(Connection, 0, 0, 0)
    End Sub

    ''' <summary>
    ''' The base constructor runs first, and DataAdapter and FilterDataAdapter are used directly
    ''' after it. DS must be assigned before Table, because Table is read from the new dataset's
    ''' istSupplier table.
    ''' </summary>
    Public Sub New(ByVal connection As SqlConnection, ByVal officeTechId As Integer, ByVal userUniId As Integer, ByVal userTechId As Integer)
        MyBase.New(connection, officeTechId, userUniId, userTechId)

        DS = New SupplierDS
        Table = DirectCast(DS, SupplierDS).istSupplier

        ' Only the filter adapter's text is set here. The main DataAdapter's select command is
        ' replaced in InitSqlCommands.
        Me.FilterDataAdapter.SelectCommand.CommandText = SQL_SUPPLIER_SELECT

        ' Replaces all four commands of DataAdapter. Any command the base class put on it before
        ' this point is overwritten.
        InitSqlCommands()
    End Sub


    ''' <summary>
    ''' Returns False for every args table. args must not be Nothing, because Contains is called on
    ''' it directly.
    ''' </summary>
    Public Overrides Function BeforeDoCommand(ByVal sender As Object, ByVal args As System.Collections.Hashtable) As Boolean

        If args.Contains("Cmd") Then
            Dim Cmd As String = CStr(args.Item("Cmd"))

        End If

        Return False

    End Function

    ''' <summary>
    ''' MyBase.Create must run first. The next lines cast CurrentRow to a supplier row and write to
    ''' it straight away, so the base call has to leave a row current.
    ''' </summary>
    Public Overrides Sub Create()
        MyBase.Create()

        Dim row As SupplierDS.istSupplierRow = CurrentRow

        ' Gives the column an empty string, so the insert command's @supp_MainPassanger parameter
        ' sends text rather than a null for a new header.
        row.supp_MainPassanger = ""

        ' Create always replaces the child model, dropping any detail model left from an earlier
        ' load. The new child is only initialised, not loaded, so it starts with whatever rows
        ' Init leaves.
        _supplierDetail = New SupplierDetailModel(Connection)
        _supplierDetail.Init()

    End Sub

    ''' <summary>
    ''' The base load runs first, so Count and CurrentRow reflect the newly loaded headers before
    ''' the detail is filtered by the current header's key.
    ''' </summary>
    Public Overloads Overrides Sub Load()
        MyBase.Load()

        LoadSupplierDetail()

    End Sub

    ''' <summary>
    ''' Follows the same order as Load: the headers are filtered and loaded, then the detail is
    ''' reloaded for whichever header is current afterwards.
    ''' </summary>
    Public Overrides Sub FilteredLoad()
        MyBase.FilteredLoad()

        LoadSupplierDetail()

    End Sub

    ''' <summary>
    ''' The header is saved before the detail, so the supp_UniId read below is the value left in the
    ''' row by the base save.
    ''' </summary>
    Public Overrides Sub Save()
        MyBase.Save()

        If Me.Count > 0 Then
            ' Moving before the first row and then forward once makes the first header current.
            ' Only that header's key is used, so with several headers loaded, every detail row is
            ' stamped with the first header's supp_UniId.
            Me.MoveBeforeFirst()
            Me.MoveNext()

            ' AndAlso stops at the first failed check, so CurrentRow is never read on a missing
            ' child model. If the child has no current row, none of the detail is stamped or
            ' saved.
            If Not SupplierDetail Is Nothing AndAlso _
                Not CurrentRow Is Nothing AndAlso _
                    Not Me.SupplierDetail.CurrentRow Is Nothing Then

                ' Walks every detail row and overwrites its parent key. For example, with a header
                ' supp_UniId of 57, each detail row gets suppdet_supp_UniId = 57. The child is
                ' then saved once, after the loop.
                Me.SupplierDetail.MoveBeforeFirst()
                While Me.SupplierDetail.MoveNext
                    CType(Me.SupplierDetail.CurrentRow, SupplierDS.istSupplierDetailRow).suppdet_supp_UniId = CType(CurrentRow, SupplierDS.istSupplierRow).supp_UniId
                End While
                Me.SupplierDetail.Save()
            End If

        End If

    End Sub

    Public Overrides Sub Revert()
        MyBase.Revert()

        ' Follows the header revert. Per the field's note, this throws if neither Create nor a
        ' load with rows has set the child model.
        Me.SupplierDetail.Revert()

    End Sub

    ''' <summary>
    ''' Does nothing when no header rows are loaded. In that case an existing child model keeps its
    ''' previous rows, even though they may belong to a header that is no longer in the table.
    ''' </summary>
    Private Sub LoadSupplierDetail()

        If Me.Count > 0 Then
            ' Uses the header that is current after the base load. The detail therefore follows
            ' that single row, not every loaded header.
            Dim supp_UniId As Integer = CType(CurrentRow, SupplierDS.istSupplierRow).supp_UniId

            If _supplierDetail Is Nothing Then
                _supplierDetail = New SupplierDetailModel(Connection)
            End If

            ' Init is called on every load, for both a reused child and a new one, before the
            ' filter is added. The filter below is the only one added here.
            Me.SupplierDetail.Init()

            ' The header key becomes the value of @suppdet_supp_UniId. For example, a current
            ' header with supp_UniId 57 loads the detail with that parameter set to 57.
            Me.SupplierDetail.Filters.Add(New SqlParameter("@suppdet_supp_UniId", supp_UniId))
            Me.SupplierDetail.FilteredLoad()
        End If

    End Sub

#Region " Initialize SqlCommand objects "
    ''' <summary>
    ''' Builds the delete, insert, select and update commands as stored-procedure calls on this
    ''' model's connection. Parameters given a source column take their values from the row being
    ''' written, using the current version unless the original version is named.
    ''' </summary>
    Private Sub InitSqlCommands()

        '
        'DataAdapter.DeleteCommand
        '
        DataAdapter.DeleteCommand = Connection.CreateCommand
        DataAdapter.DeleteCommand.CommandText = "[istSupplierSP_Delete]"
        DataAdapter.DeleteCommand.CommandType = System.Data.CommandType.StoredProcedure

        DataAdapter.DeleteCommand.Connection = Connection
        ' The ReturnValue direction receives the stored procedure's return code. It has no source
        ' column, so nothing is written back to the row.
        DataAdapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        ' Bound to the original version of supp_UniId, so the row is located by the key it had
        ' when loaded, even if the key was edited later.
        DataAdapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_supp_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "supp_UniId", System.Data.DataRowVersion.Original, Nothing))
        ' This parameter and the next two have no source column, so they take no value from the
        ' row being deleted.
        DataAdapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@supp_user_UniId", System.Data.SqlDbType.Int, 4))
        DataAdapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@supp_office_UniId", System.Data.SqlDbType.Int, 4))
        DataAdapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@supp_center_UniId", System.Data.SqlDbType.Int, 4))

        '
        'DataAdapter.InsertCommand
        '
        DataAdapter.InsertCommand = Connection.CreateCommand
        ' The insert command has no supp_UniId parameter, so the key is not sent from the row when
        ' a header is inserted.
        DataAdapter.InsertCommand.CommandText = "[istSupplierSP_Insert]"
        DataAdapter.InsertCommand.CommandType = System.Data.CommandType.StoredProcedure

        DataAdapter.InsertCommand.Connection = Connection
        DataAdapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        DataAdapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@supp_supptype_UniId", System.Data.SqlDbType.Int, 4, "supp_supptype_UniId"))
        DataAdapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@supp_paymode_UniId", System.Data.SqlDbType.Int, 4, "supp_paymode_UniId"))
        DataAdapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@supp_curr_UniId", System.Data.SqlDbType.Int, 4, "supp_curr_UniId"))
        DataAdapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@supp_office_UniId", System.Data.SqlDbType.Int, 4, "supp_office_UniId"))
        DataAdapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@supp_user_UniId", System.Data.SqlDbType.Int, 4, "supp_user_UniId"))
        DataAdapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@supp_client_UniId", System.Data.SqlDbType.Int, 4, "supp_client_UniId"))
        DataAdapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@supp_res_TechId", System.Data.SqlDbType.Int, 4, "supp_res_TechId"))
        DataAdapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@supp_supp_UniId_Storno", System.Data.SqlDbType.Int, 4, "supp_supp_UniId_Storno"))
        ' For variable-length types, Size caps what is sent. For example, a value longer than 13
        ' characters for supp_Number, or a six-character postcode for the size-5 supp_PostCode, is
        ' cut to the size given.
        DataAdapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@supp_Number", System.Data.SqlDbType.VarChar, 13, "supp_Number"))
        DataAdapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@supp_OriginalNumber", System.Data.SqlDbType.VarChar, 50, "supp_OriginalNumber"))
        DataAdapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@supp_Name", System.Data.SqlDbType.VarChar, 100, "supp_Name"))
        DataAdapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@supp_PostCode", System.Data.SqlDbType.VarChar, 5, "supp_PostCode"))
        DataAdapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@supp_City", System.Data.SqlDbType.VarChar, 50, "supp_City"))
        DataAdapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@supp_Address", System.Data.SqlDbType.VarChar, 100, "supp_Address"))
        DataAdapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@supp_country_UniId", System.Data.SqlDbType.Int, 4, "supp_country_UniId"))
        ' Each DateTime parameter is declared with size 8 and bound to the column of the same name
        ' in the current version.
        DataAdapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@supp_MakeOutDate", System.Data.SqlDbType.DateTime, 8, "supp_MakeOutDate"))
        DataAdapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@supp_OriginalMakeOutDate", System.Data.SqlDbType.DateTime, 8, "supp_OriginalMakeOutDate"))
        DataAdapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@supp_FulFilmentDate", System.Data.SqlDbType.DateTime, 8, "supp_FulFilmentDate"))
        DataAdapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@supp_DeadlineDate", System.Data.SqlDbType.DateTime, 8, "supp_DeadlineDate"))
        DataAdapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@supp_PaymentDate", System.Data.SqlDbType.DateTime, 8, "supp_PaymentDate"))
        DataAdapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@supp_TripDateFrom", System.Data.SqlDbType.DateTime, 8, "supp_TripDateFrom"))
        DataAdapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@supp_TripDateTo", System.Data.SqlDbType.DateTime, 8, "supp_TripDateTo"))
        ' Precision 12 with scale 2 allows up to ten digits before the decimal point and two
        ' after, for example 1234567890.12. The same applies to every money column that uses these
        ' settings.
        DataAdapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@supp_Price", System.Data.SqlDbType.[Decimal], 9, System.Data.ParameterDirection.Input, False, CType(12, Byte), CType(2, Byte), "supp_Price", System.Data.DataRowVersion.Current, Nothing))
        DataAdapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@supp_PriceHUF", System.Data.SqlDbType.[Decimal], 9, System.Data.ParameterDirection.Input, False, CType(12, Byte), CType(2, Byte), "supp_PriceHUF", System.Data.DataRowVersion.Current, Nothing))
        ' The two rate columns use precision 5 with scale 2, which allows at most three digits
        ' before the decimal point, for example 123.45.
        DataAdapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@supp_CurrRateFulFill", System.Data.SqlDbType.[Decimal], 9, System.Data.ParameterDirection.Input, False, CType(5, Byte), CType(2, Byte), "supp_CurrRateFulFill", System.Data.DataRowVersion.Current, Nothing))
        DataAdapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@supp_CurrRatePayment", System.Data.SqlDbType.[Decimal], 9, System.Data.ParameterDirection.Input, False, CType(5, Byte), CType(2, Byte), "supp_CurrRatePayment", System.Data.DataRowVersion.Current, Nothing))
        DataAdapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@supp_CommentHeader", System.Data.SqlDbType.VarChar, 200, "supp_CommentHeader"))
        DataAdapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@supp_OriginalInvoicePdfFileName", System.Data.SqlDbType.VarChar, 200, "supp_OriginalInvoicePdfFileName"))
        ' Bit parameters carry the row's Boolean columns.
        DataAdapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@supp_Package", System.Data.SqlDbType.Bit, 1, "supp_Package"))
        DataAdapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@supp_StornoDate", System.Data.SqlDbType.DateTime, 8, "supp_StornoDate"))
        DataAdapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@supp_Delivered", System.Data.SqlDbType.Bit, 1, "supp_Delivered"))
        DataAdapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@supp_DeliveredDate", System.Data.SqlDbType.DateTime, 8, "supp_DeliveredDate"))
        DataAdapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@supp_PositionNumber", System.Data.SqlDbType.VarChar, 30, "supp_PositionNumber"))
        DataAdapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@supp_Generated", System.Data.SqlDbType.Bit, 1, "supp_Generated"))
        DataAdapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@supp_Premium", System.Data.SqlDbType.Bit, 1, "supp_Premium"))
        DataAdapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@supp_VATClosed", System.Data.SqlDbType.Bit, 1, "supp_VATClosed"))
        DataAdapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@supp_office_TechId_Cost", System.Data.SqlDbType.Int, 4, "supp_office_TechId_Cost"))
        DataAdapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@supp_Verified", System.Data.SqlDbType.Bit, 1, "supp_Verified"))
        DataAdapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@supp_pretence_UniId", System.Data.SqlDbType.Int, 4, "supp_pretence_UniId"))
        DataAdapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@supp_Detailed", System.Data.SqlDbType.Bit, 1, "supp_Detailed"))
        DataAdapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@supp_VAT_UniId", System.Data.SqlDbType.Int, 4, "supp_VAT_UniId"))
        DataAdapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@supp_NetPrice", System.Data.SqlDbType.[Decimal], 9, System.Data.ParameterDirection.Input, False, CType(12, Byte), CType(2, Byte), "supp_NetPrice", System.Data.DataRowVersion.Current, Nothing))
        DataAdapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@supp_VATPrice", System.Data.SqlDbType.[Decimal], 9, System.Data.ParameterDirection.Input, False, CType(12, Byte), CType(2, Byte), "supp_VATPrice", System.Data.DataRowVersion.Current, Nothing))
        DataAdapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@supp_PremiumPrice", System.Data.SqlDbType.[Decimal], 9, System.Data.ParameterDirection.Input, False, CType(12, Byte), CType(2, Byte), "supp_PremiumPrice", System.Data.DataRowVersion.Current, Nothing))
        DataAdapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@supp_confirmed_user_TechId", System.Data.SqlDbType.Int, 4, "supp_confirmed_user_TechId"))
        DataAdapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@supp_confirmedDate", System.Data.SqlDbType.DateTime, 8, "supp_confirmedDate"))
        DataAdapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@supp_vatDate", System.Data.SqlDbType.DateTime, 8, "supp_vatDate"))
        DataAdapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@supp_MainPassanger", System.Data.SqlDbType.VarChar, 150, "supp_MainPassanger"))
        DataAdapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@supp_ContractPrice", System.Data.SqlDbType.[Decimal], 9, System.Data.ParameterDirection.Input, False, CType(12, Byte), CType(2, Byte), "supp_ContractPrice", System.Data.DataRowVersion.Current, Nothing))
        DataAdapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@supp_CustomerName", System.Data.SqlDbType.VarChar, 100, "supp_CustomerName"))
        DataAdapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@supp_CustomerPostCode", System.Data.SqlDbType.VarChar, 5, "supp_CustomerPostCode"))
        DataAdapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@supp_CustomerCity", System.Data.SqlDbType.VarChar, 50, "supp_CustomerCity"))
        DataAdapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@supp_CustomerAddress", System.Data.SqlDbType.VarChar, 100, "supp_CustomerAddress"))
        DataAdapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@supp_CustomerCountry_UniId", System.Data.SqlDbType.Int, 4, "supp_CustomerCountry_UniId"))
        DataAdapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@supp_Penalty", System.Data.SqlDbType.Bit, 1, "supp_Penalty"))
        DataAdapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@supp_fp_UniId", System.Data.SqlDbType.Bit, 1, "supp_fp_UniId"))

        '
        'DataAdapter.SelectCommand
        '
        DataAdapter.SelectCommand = Connection.CreateCommand
        ' The select procedure takes paging and filter parameters with no source columns. Their
        ' values are not set here, so they must be set on the parameters before a fill that uses
        ' this command.
        DataAdapter.SelectCommand.CommandText = "[istSupplierSP_Select]"
        DataAdapter.SelectCommand.CommandType = System.Data.CommandType.StoredProcedure

        DataAdapter.SelectCommand.Connection = Connection
        DataAdapter.SelectCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        DataAdapter.SelectCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@MaxRowsInPage", System.Data.SqlDbType.Int, 4))
        DataAdapter.SelectCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@CurrentPage", System.Data.SqlDbType.Int, 4))
        DataAdapter.SelectCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@office_TechId", System.Data.SqlDbType.Int, 4))
        DataAdapter.SelectCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@FinanceYear", System.Data.SqlDbType.Int, 4))
        DataAdapter.SelectCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@supp_supptype_UniId", System.Data.SqlDbType.Int, 4))
        DataAdapter.SelectCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Interior", System.Data.SqlDbType.Bit, 1))

        '
        'DataAdapter.UpdateCommand
        '
        DataAdapter.UpdateCommand = Connection.CreateCommand
        ' Maps the same header columns as the insert command, plus the key columns further down
        ' the list.
        DataAdapter.UpdateCommand.CommandText = "[istSupplierSP_Update]"
        DataAdapter.UpdateCommand.CommandType = System.Data.CommandType.StoredProcedure

        DataAdapter.UpdateCommand.Connection = Connection
        DataAdapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        DataAdapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@supp_supptype_UniId", System.Data.SqlDbType.Int, 4, "supp_supptype_UniId"))
        DataAdapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@supp_paymode_UniId", System.Data.SqlDbType.Int, 4, "supp_paymode_UniId"))
        DataAdapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@supp_curr_UniId", System.Data.SqlDbType.Int, 4, "supp_curr_UniId"))
        DataAdapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@supp_office_UniId", System.Data.SqlDbType.Int, 4, "supp_office_UniId"))
        DataAdapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@supp_user_UniId", System.Data.SqlDbType.Int, 4, "supp_user_UniId"))
        DataAdapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@supp_client_UniId", System.Data.SqlDbType.Int, 4, "supp_client_UniId"))
        DataAdapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@supp_res_TechId", System.Data.SqlDbType.Int, 4, "supp_res_TechId"))
        DataAdapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@supp_supp_UniId_Storno", System.Data.SqlDbType.Int, 4, "supp_supp_UniId_Storno"))
        DataAdapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@supp_Number", System.Data.SqlDbType.VarChar, 13, "supp_Number"))
        DataAdapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@supp_OriginalNumber", System.Data.SqlDbType.VarChar, 50, "supp_OriginalNumber"))
        DataAdapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@supp_Name", System.Data.SqlDbType.VarChar, 100, "supp_Name"))
        DataAdapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@supp_PostCode", System.Data.SqlDbType.VarChar, 5, "supp_PostCode"))
        DataAdapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@supp_City", System.Data.SqlDbType.VarChar, 50, "supp_City"))
        DataAdapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@supp_Address", System.Data.SqlDbType.VarChar, 100, "supp_Address"))
        DataAdapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@supp_country_UniId", System.Data.SqlDbType.Int, 4, "supp_country_UniId"))
        DataAdapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@supp_MakeOutDate", System.Data.SqlDbType.DateTime, 8, "supp_MakeOutDate"))
        DataAdapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@supp_OriginalMakeOutDate", System.Data.SqlDbType.DateTime, 8, "supp_OriginalMakeOutDate"))
        DataAdapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@supp_FulFilmentDate", System.Data.SqlDbType.DateTime, 8, "supp_FulFilmentDate"))
        DataAdapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@supp_DeadlineDate", System.Data.SqlDbType.DateTime, 8, "supp_DeadlineDate"))
        DataAdapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@supp_PaymentDate", System.Data.SqlDbType.DateTime, 8, "supp_PaymentDate"))
        DataAdapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@supp_TripDateFrom", System.Data.SqlDbType.DateTime, 8, "supp_TripDateFrom"))
        DataAdapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@supp_TripDateTo", System.Data.SqlDbType.DateTime, 8, "supp_TripDateTo"))
        DataAdapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@supp_Price", System.Data.SqlDbType.[Decimal], 9, System.Data.ParameterDirection.Input, False, CType(12, Byte), CType(2, Byte), "supp_Price", System.Data.DataRowVersion.Current, Nothing))
        DataAdapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@supp_PriceHUF", System.Data.SqlDbType.[Decimal], 9, System.Data.ParameterDirection.Input, False, CType(12, Byte), CType(2, Byte), "supp_PriceHUF", System.Data.DataRowVersion.Current, Nothing))
        DataAdapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@supp_CurrRateFulFill", System.Data.SqlDbType.[Decimal], 9, System.Data.ParameterDirection.Input, False, CType(5, Byte), CType(2, Byte), "supp_CurrRateFulFill", System.Data.DataRowVersion.Current, Nothing))
        DataAdapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@supp_CurrRatePayment", System.Data.SqlDbType.[Decimal], 9, System.Data.ParameterDirection.Input, False, CType(5, Byte), CType(2, Byte), "supp_CurrRatePayment", System.Data.DataRowVersion.Current, Nothing))
        DataAdapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@supp_CommentHeader", System.Data.SqlDbType.VarChar, 200, "supp_CommentHeader"))
        DataAdapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@supp_OriginalInvoicePdfFileName", System.Data.SqlDbType.VarChar, 200, "supp_OriginalInvoicePdfFileName"))
        DataAdapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@supp_Package", System.Data.SqlDbType.Bit, 1, "supp_Package"))
        DataAdapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@supp_StornoDate", System.Data.SqlDbType.DateTime, 8, "supp_StornoDate"))
        DataAdapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@supp_Delivered", System.Data.SqlDbType.Bit, 1, "supp_Delivered"))
        DataAdapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@supp_DeliveredDate", System.Data.SqlDbType.DateTime, 8, "supp_DeliveredDate"))
        DataAdapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@supp_PositionNumber", System.Data.SqlDbType.VarChar, 30, "supp_PositionNumber"))
        DataAdapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@supp_Generated", System.Data.SqlDbType.Bit, 1, "supp_Generated"))
        DataAdapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@supp_Premium", System.Data.SqlDbType.Bit, 1, "supp_Premium"))
        DataAdapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@supp_VATClosed", System.Data.SqlDbType.Bit, 1, "supp_VATClosed"))
        DataAdapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@supp_office_TechId_Cost", System.Data.SqlDbType.Int, 4, "supp_office_TechId_Cost"))
        DataAdapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@supp_Verified", System.Data.SqlDbType.Bit, 1, "supp_Verified"))
        DataAdapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@supp_pretence_UniId", System.Data.SqlDbType.Int, 4, "supp_pretence_UniId"))
        DataAdapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@supp_Detailed", System.Data.SqlDbType.Bit, 1, "supp_Detailed"))
        DataAdapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@supp_VAT_UniId", System.Data.SqlDbType.Int, 4, "supp_VAT_UniId"))
        DataAdapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@supp_NetPrice", System.Data.SqlDbType.[Decimal], 9, System.Data.ParameterDirection.Input, False, CType(12, Byte), CType(2, Byte), "supp_NetPrice", System.Data.DataRowVersion.Current, Nothing))
        DataAdapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@supp_VATPrice", System.Data.SqlDbType.[Decimal], 9, System.Data.ParameterDirection.Input, False, CType(12, Byte), CType(2, Byte), "supp_VATPrice", System.Data.DataRowVersion.Current, Nothing))
        DataAdapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@supp_PremiumPrice", System.Data.SqlDbType.[Decimal], 9, System.Data.ParameterDirection.Input, False, CType(12, Byte), CType(2, Byte), "supp_PremiumPrice", System.Data.DataRowVersion.Current, Nothing))
        ' Like the delete command, this uses the original key to find the stored row, while
        ' @supp_UniId below carries the current key value.
        DataAdapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_supp_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "supp_UniId", System.Data.DataRowVersion.Original, Nothing))
        DataAdapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@supp_UniId", System.Data.SqlDbType.Int, 4, "supp_UniId"))
        DataAdapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@supp_confirmed_user_techid", System.Data.SqlDbType.Int, 4, "supp_confirmed_user_techid"))
        DataAdapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@supp_confirmedDate", System.Data.SqlDbType.DateTime, 8, "supp_confirmedDate"))
        DataAdapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@supp_vatDate", System.Data.SqlDbType.DateTime, 8, "supp_vatDate"))
        DataAdapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@supp_MainPassanger", System.Data.SqlDbType.VarChar, 150, "supp_MainPassanger"))
        DataAdapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@supp_ContractPrice", System.Data.SqlDbType.[Decimal], 9, System.Data.ParameterDirection.Input, False, CType(12, Byte), CType(2, Byte), "supp_ContractPrice", System.Data.DataRowVersion.Current, Nothing))
        DataAdapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@supp_CustomerName", System.Data.SqlDbType.VarChar, 100, "supp_CustomerName"))
        DataAdapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@supp_CustomerPostCode", System.Data.SqlDbType.VarChar, 5, "supp_CustomerPostCode"))
        DataAdapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@supp_CustomerCity", System.Data.SqlDbType.VarChar, 50, "supp_CustomerCity"))
        DataAdapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@supp_CustomerAddress", System.Data.SqlDbType.VarChar, 100, "supp_CustomerAddress"))
        DataAdapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@supp_CustomerCountry_UniId", System.Data.SqlDbType.Int, 4, "supp_CustomerCountry_UniId"))
        DataAdapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@supp_Penalty", System.Data.SqlDbType.Bit, 1, "supp_Penalty"))

    End Sub
#End Region

    ''' <summary>
    ''' Fetches the row matched by SQL_SUPPLIER_SELECT_LAST through a separate adapter, bypassing
    ''' the stored-procedure select and any filters. The child detail model is not reloaded, so it
    ''' keeps whatever it held before.
    ''' </summary>
    Public Sub LoadLast()
        Dim da As SqlDataAdapter

        da = New SqlDataAdapter(SQL_SUPPLIER_SELECT_LAST, Connection)

        ' The table is cleared before the fill, so afterwards it holds only the fetched row, or no
        ' row at all.
        Table.Clear()
        ' The three flags are distinct bits (2, 4 and 16), so adding them gives 22, the same
        ' result as combining them with Or.
        dv.RowStateFilter = DataViewRowState.Unchanged + DataViewRowState.Added + DataViewRowState.ModifiedCurrent

        da.Fill(Table)

        ' Leaves the cursor before the fetched row, so a caller must call MoveNext to make it
        ' current.
        MoveBeforeFirst()
    End Sub

    ''' <summary>
    ''' Does nothing when cashreg_UniId is 0 or negative. Otherwise it builds one cash receipt from
    ''' the current header and saves it through a new CashReceiptModel. The header row itself is not
    ''' changed or saved here.
    ''' </summary>
    Public Sub Pay(ByVal payedPrice As Decimal, ByVal cashreg_UniId As Integer, ByVal payInOut As Boolean)

        If cashreg_UniId > 0 Then
            Dim cashReceiptModel As CashReceiptModel
            Dim cashReceiptDr As CashReceiptDS.istCashReceiptRow
            Dim suppRow As SupplierDS.istSupplierRow

            suppRow = CType(CurrentRow, SupplierDS.istSupplierRow)

            cashReceiptModel = New CashReceiptModel(Connection)
            cashReceiptModel.Init()
            ' Init, then Create, gives the receipt model a new current row, which is cast and
            ' filled next.
            cashReceiptModel.Create()

            cashReceiptDr = CType(cashReceiptModel.CurrentRow, CashReceiptDS.istCashReceiptRow)

            ' Only pay mode 2 is handled. Any other mode throws before cashReceiptModel.Save is
            ' reached, so no receipt is stored.
            Select Case suppRow.supp_paymode_UniId
                Case 2 'bank
                    FillCashReceiptDataWhenBank(cashReceiptDr, payedPrice, cashreg_UniId, payInOut)
                Case Else
                    Throw New Exception("Not implemented!")
            End Select

            cashReceiptModel.Save()
        End If

    End Sub

    ''' <summary>
    ''' Copies the current header's key, name, currency and number into the receipt row. It also
    ''' fills the price fields from payedPrice, scaled and signed as shown below.
    ''' </summary>
    Private Sub FillCashReceiptDataWhenBank(ByVal cashReceiptDr As CashReceiptDS.istCashReceiptRow, _
                                            ByVal payedPrice As Decimal, _
                                            ByVal cashreg_UniId As Integer, _
                                            ByVal payInOut As Boolean)
        Dim suppRow As SupplierDS.istSupplierRow

        suppRow = CType(CurrentRow, SupplierDS.istSupplierRow)

        cashReceiptDr.cashrec_supp_UniId = suppRow.supp_UniId
        cashReceiptDr.cashrec_SysActive = True
        cashReceiptDr.cashrec_cashreg_UniId = cashreg_UniId
        cashReceiptDr.cashrec_Name = suppRow.supp_Name 'payerName
        cashReceiptDr.cashrec_curr_UniId = suppRow.supp_curr_UniId
        ' Globals.SqlGetdate is read separately for each date field here and below, not once for
        ' all of them.
        cashReceiptDr.cashrec_Date = Globals.SqlGetdate

        ' The user and office come from this supplier model's own ids, not from the header row.
        cashReceiptDr.cashrec_user_TechId = UserTechId
        cashReceiptDr.cashrec_office_TechId = OfficeTechId
        ' The receipt text is built from supp_Number plus one of two words, and payInOut chooses
        ' which word.
        cashReceiptDr.cashrec_Item1 = "A(z) " & suppRow.supp_Number & " számú  szállítói számla " _
                                   & CStr(IIf(payInOut, "Befizetés", "Kifizetés"))
        ' The currency-two amount is pro rata to the part paid: supp_PriceHUF * payedPrice /
        ' supp_Price. For example, with a price of 1000, a supp_PriceHUF of 350000 and 400 paid,
        ' the result is 140000. When supp_Price is 0, the full supp_PriceHUF is used whatever
        ' payedPrice is, which also avoids dividing by zero.
        Dim payedPriceHUF As Decimal = suppRow.supp_PriceHUF
        If suppRow.supp_Price <> 0 Then
            payedPriceHUF = suppRow.supp_PriceHUF * payedPrice / suppRow.supp_Price
        End If
        cashReceiptDr.cashrec_Price1 = payedPrice
        cashReceiptDr.cashrec_PriceHUF1 = payedPriceHUF
        ' A True payInOut stores the sums negated and a False one stores them as is. A payedPrice
        ' of 1200.00 gives a PriceSum of -1200.00 for True and 1200.00 for False. Price1 and
        ' PriceHUF1 keep the unsigned paid amounts.
        cashReceiptDr.cashrec_PriceSum = CDec(IIf(payInOut, -payedPrice, payedPrice))
        cashReceiptDr.cashrec_PriceSumHUF = CDec(IIf(payInOut, -payedPriceHUF, payedPriceHUF))

        ' The bank account and receipt numbers are set to empty strings, and the pretence and
        ' token type to 0, so these columns hold values rather than nulls.
        cashReceiptDr.cashrec_BankAccountNumber = ""
        cashReceiptDr.cashrec_BankReceiptDate = Globals.SqlGetdate
        cashReceiptDr.cashrec_BankReceiptNumber = ""
        cashReceiptDr.cashrec_pretence_UniId = 0
        cashReceiptDr.cashrec_DeliveredDate = Globals.SqlGetdate
        cashReceiptDr.cashrec_Delivered = True
        cashReceiptDr.cashrec_tokentype_TechId = 0
        ' Signed in the same way as PriceSum and based on payedPrice, not on the HUF amount.
        cashReceiptDr.cashrec_PriceBase = CDec(IIf(payInOut, -payedPrice, payedPrice))
    End Sub

    ''' <summary>
    ''' Recomputes the current header's net, gross and HUF totals from every detail line.
    ''' SupplierDetail must be set and a header must be current. Only the detail model is saved
    ''' here; the header totals change in memory only.
    ''' </summary>
    Public Sub Calculate()
        Dim supDetModel As SupplierDetailModel
        Dim supDetRow As SupplierDS.istSupplierDetailRow
        Dim supRow As SupplierDS.istSupplierRow

        supDetModel = Me.SupplierDetail

        supRow = CType(CurrentRow, SupplierDS.istSupplierRow)

        ' Resetting the totals first means repeated calls give the same result instead of piling
        ' up. With no detail lines, all three totals end at 0.
        supRow.supp_NetPrice = 0
        supRow.supp_Price = 0
        supRow.supp_PriceHUF = 0

        supDetModel.MoveBeforeFirst()
        While supDetModel.MoveNext

            supDetRow = CType(supDetModel.CurrentRow, SupplierDS.istSupplierDetailRow)

            ' The gross adds the line's VAT to its net, and the forint total is the gross at
            ' the invoice's rate.
            supRow.supp_NetPrice += supDetRow.suppdet_NetPrice
            ' For example, lines with net 100 and VAT 27, and net 50 and VAT 13.5, at a
            ' supp_CurrRateFulFill of 350 give a NetPrice of 150, a Price of 190.5 and a PriceHUF
            ' of 66675. The header's single rate is applied to every line.
            supRow.supp_Price += supDetRow.suppdet_NetPrice + supDetRow.suppdet_VATPrice
            supRow.supp_PriceHUF += (supDetRow.suppdet_NetPrice + supDetRow.suppdet_VATPrice) * supRow.supp_CurrRateFulFill

            ' Saves the detail model once for each line it visits, within the loop.
            supDetModel.Save()
        End While

    End Sub
End Class
