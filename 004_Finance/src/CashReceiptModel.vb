' Connects a typed dataset's cash receipt table to four SQL Server stored procedures through the
' data adapter inherited from the base model, so rows can be loaded page by page and their changes
' written back. The constructor creates the dataset and selects its receipt table as the model's
' table. Only after that does it build the commands, which are created from the inherited
' connection. The insert, update and delete commands map each parameter to a column of that table,
' so an adapter update reads values straight from each changed row. The select command instead has
' paging and register parameters that are not bound to any column, and a caller must fill them
' before loading.
Imports System.Data.SqlClient

''' <summary>
''' CashReceipt modell.
''' </summary>
Public Class CashReceiptModel
    Inherits CaltaVik.AbstractModel

	''' <summary>
	''' The connection goes to the base constructor first. Every command built later in
	''' InitSqlCommands is created from the inherited Connection property and bound to it.
	''' </summary>
	Public Sub New(ByVal connection As SqlConnection)
		MyBase.New(connection)
		' DS must hold a CashReceiptDS before the next line runs, because the table is reached
		' through a cast of DS to that type. Any other dataset here would make the CType fail at
		' run time.
		Me.DS = New CashReceiptDS()
		' The model's Table is the istCashReceipt table of this same dataset, so rows loaded
		' through the adapter and rows later written back are the same objects.
		Me.Table = CType(Me.DS, CashReceiptDS).istCashReceipt
		' Called last, after the base constructor has run, because every command is created from
		' Connection. The dataset setup does not depend on the commands.
		InitSqlCommands()
	End Sub

	Private Sub InitSqlCommands()
		Dim prm As SqlParameter

		' The delete command is created from the shared connection and identifies the row to
		' remove only by its key.
		Me.DataAdapter.DeleteCommand = Connection.CreateCommand()
		' The square brackets quote the procedure name as a SQL Server identifier. With a stored
		' procedure command type, CommandText holds just the name and no SQL statement.
		Me.DataAdapter.DeleteCommand.CommandText = "[istCashReceiptSP_Delete]"
		Me.DataAdapter.DeleteCommand.CommandType = CommandType.StoredProcedure
		' CreateCommand already binds the command to this connection; the assignment points it at
		' the same Connection object.
		Me.DataAdapter.DeleteCommand.Connection = Me.Connection

		' A ReturnValue parameter receives the procedure's RETURN code after execution. Its source
		' column is empty, so the adapter never fills it from a row.
		prm = Me.DataAdapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))

		' The key is read from the row's Original version. A deleted DataRow has no Current
		' version, and this also means a row whose key was edited locally is deleted by the key it
		' was loaded with.
		prm = Me.DataAdapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_cashrec_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "cashrec_UniId", System.Data.DataRowVersion.Original, Nothing))

		' The insert command sends every receipt column except cashrec_UniId, so a new row's key
		' is not taken from the row.
		Me.DataAdapter.InsertCommand = Connection.CreateCommand()
		Me.DataAdapter.InsertCommand.CommandText = "[istCashReceiptSP_Insert]"
		Me.DataAdapter.InsertCommand.CommandType = CommandType.StoredProcedure
		Me.DataAdapter.InsertCommand.Connection = Me.Connection

		' This is the same return code slot as on the delete command, and it is filled only after
		' the procedure runs.
		prm = Me.DataAdapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
		' The four-argument SqlParameter constructor leaves Direction as Input and SourceVersion
		' as Current, so each parameter built this way carries the row's current value for the
		' named column.
		prm = Me.DataAdapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_SysActive", System.Data.SqlDbType.Bit, 1, "cashrec_SysActive"))
		prm = Me.DataAdapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_cashreg_UniId", System.Data.SqlDbType.Int, 4, "cashrec_cashreg_UniId"))
		prm = Me.DataAdapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_office_TechId", System.Data.SqlDbType.Int, 4, "cashrec_office_TechId"))
		prm = Me.DataAdapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_user_TechId", System.Data.SqlDbType.Int, 4, "cashrec_user_TechId"))
		prm = Me.DataAdapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_res_TechId", System.Data.SqlDbType.Int, 4, "cashrec_res_TechId"))
		prm = Me.DataAdapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_inv_UniId", System.Data.SqlDbType.Int, 4, "cashrec_inv_UniId"))
		prm = Me.DataAdapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_supp_UniId", System.Data.SqlDbType.Int, 4, "cashrec_supp_UniId"))
		prm = Me.DataAdapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_insinv_UniId", System.Data.SqlDbType.Int, 4, "cashrec_insinv_UniId"))
		prm = Me.DataAdapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_tokentype_TechId", System.Data.SqlDbType.Int, 4, "cashrec_tokentype_TechId"))
		' The NVarChar size sets the maximum number of characters sent; for example,
		' cashrec_Number is capped at 10 and cashrec_Comment at 500. The update command repeats
		' every size, so a change to one belongs in both commands.
		prm = Me.DataAdapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_Number", System.Data.SqlDbType.NVarChar, 10, "cashrec_Number"))
		' DateTime values use a fixed size of 8 bytes; the same applies to cashrec_DeliveredDate
		' and cashrec_BankReceiptDate further down.
		prm = Me.DataAdapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_Date", System.Data.SqlDbType.DateTime, 8, "cashrec_Date"))
		prm = Me.DataAdapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_Name", System.Data.SqlDbType.NVarChar, 50, "cashrec_Name"))
		prm = Me.DataAdapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_curr_UniId", System.Data.SqlDbType.Int, 4, "cashrec_curr_UniId"))
		' Price amounts are sent as decimal with precision 12 and scale 2. That allows up to 10
		' digits before the point and 2 after, so the largest value is 9999999999.99.
		prm = Me.DataAdapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_PriceSum", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(12, Byte), CType(2, Byte), "cashrec_PriceSum", System.Data.DataRowVersion.Current, Nothing))
		prm = Me.DataAdapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_PricePayed", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(12, Byte), CType(2, Byte), "cashrec_PricePayed", System.Data.DataRowVersion.Current, Nothing))
		' The HUF amounts use scale 0 instead of 2, so they travel as whole numbers of up to 12
		' digits, unlike the price fields beside them.
		prm = Me.DataAdapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_PriceSumHUF", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(12, Byte), CType(0, Byte), "cashrec_PriceSumHUF", System.Data.DataRowVersion.Current, Nothing))
		' Item1 to Item3 form a set with Price1 to Price3 and PriceHUF1 to PriceHUF3 through the
		' matching number in their names.
		prm = Me.DataAdapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_Item1", System.Data.SqlDbType.NVarChar, 100, "cashrec_Item1"))
		prm = Me.DataAdapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_Item2", System.Data.SqlDbType.NVarChar, 100, "cashrec_Item2"))
		prm = Me.DataAdapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_Item3", System.Data.SqlDbType.NVarChar, 100, "cashrec_Item3"))
		' The numbered prices use the same decimal(12,2) shape as cashrec_PriceSum.
		prm = Me.DataAdapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_Price1", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(12, Byte), CType(2, Byte), "cashrec_Price1", System.Data.DataRowVersion.Current, Nothing))
		prm = Me.DataAdapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_Price2", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(12, Byte), CType(2, Byte), "cashrec_Price2", System.Data.DataRowVersion.Current, Nothing))
		prm = Me.DataAdapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_Price3", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(12, Byte), CType(2, Byte), "cashrec_Price3", System.Data.DataRowVersion.Current, Nothing))
		' The numbered HUF prices use scale 0, like cashrec_PriceSumHUF.
		prm = Me.DataAdapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_PriceHUF1", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(12, Byte), CType(0, Byte), "cashrec_PriceHUF1", System.Data.DataRowVersion.Current, Nothing))
		prm = Me.DataAdapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_PriceHUF2", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(12, Byte), CType(0, Byte), "cashrec_PriceHUF2", System.Data.DataRowVersion.Current, Nothing))
		prm = Me.DataAdapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_PriceHUF3", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(12, Byte), CType(0, Byte), "cashrec_PriceHUF3", System.Data.DataRowVersion.Current, Nothing))
		prm = Me.DataAdapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_pretence_UniId", System.Data.SqlDbType.Int, 4, "cashrec_pretence_UniId"))
		' Bit columns travel as single flags taken from the row's current value; this also applies
		' to cashrec_Storno and cashrec_Delivered.
		prm = Me.DataAdapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_Printed", System.Data.SqlDbType.Bit, 1, "cashrec_Printed"))
		prm = Me.DataAdapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_Storno", System.Data.SqlDbType.Bit, 1, "cashrec_Storno"))
		prm = Me.DataAdapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_TransNumber", System.Data.SqlDbType.NVarChar, 20, "cashrec_TransNumber"))
		prm = Me.DataAdapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_BankAccountNumber", System.Data.SqlDbType.NVarChar, 20, "cashrec_BankAccountNumber"))
		' cashrec_TokenNumber allows up to 200 characters, much wider than the other token fields,
		' which allow 20 or fewer.
		prm = Me.DataAdapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_TokenNumber", System.Data.SqlDbType.NVarChar, 200, "cashrec_TokenNumber"))
		prm = Me.DataAdapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_TokenMemberNumber", System.Data.SqlDbType.NVarChar, 20, "cashrec_TokenMemberNumber"))
		prm = Me.DataAdapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_Delivered", System.Data.SqlDbType.Bit, 1, "cashrec_Delivered"))
		prm = Me.DataAdapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_DeliveredDate", System.Data.SqlDbType.DateTime, 8, "cashrec_DeliveredDate"))
		prm = Me.DataAdapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_PositionNumber", System.Data.SqlDbType.NVarChar, 30, "cashrec_PositionNumber"))
		' The character limits are 19 for cashrec_TokenCardNumber and 8 for
		' cashrec_TokenLicenseNumber, each on both insert and update.
		prm = Me.DataAdapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_TokenCardNumber", System.Data.SqlDbType.NVarChar, 19, "cashrec_TokenCardNumber"))
		prm = Me.DataAdapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_TokenLicenseNumber", System.Data.SqlDbType.NVarChar, 8, "cashrec_TokenLicenseNumber"))
		prm = Me.DataAdapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_BankReceiptNumber", System.Data.SqlDbType.NVarChar, 50, "cashrec_BankReceiptNumber"))
		prm = Me.DataAdapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_BankReceiptDate", System.Data.SqlDbType.DateTime, 8, "cashrec_BankReceiptDate"))
		prm = Me.DataAdapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_Comment", System.Data.SqlDbType.NVarChar, 500, "cashrec_Comment"))
		' cashrec_PriceBase is added last but is passed by name. It has the same decimal(12,2)
		' shape as the other two-decimal prices.
		prm = Me.DataAdapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_PriceBase", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(12, Byte), CType(2, Byte), "cashrec_PriceBase", System.Data.DataRowVersion.Current, Nothing))

		' The select command maps no columns to a table, and it is the only command the adapter
		' uses when loading rows.
		Me.DataAdapter.SelectCommand = Connection.CreateCommand()
		Me.DataAdapter.SelectCommand.CommandText = "[istCashReceiptSP_Select]"
		Me.DataAdapter.SelectCommand.CommandType = CommandType.StoredProcedure
		' Connection and Me.Connection are the same property here, so select runs on the same
		' connection as the other three commands.
		Me.DataAdapter.SelectCommand.Connection = Connection

		' As on the other commands, the return code is available only after the procedure has run.
		prm = Me.DataAdapter.SelectCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
		' @MaxRowsInPage, @CurrentPage and @CashRegister_UniId have no source column and no value
		' set here. A caller must set all three on this command before the adapter fills the
		' table. Int is a fixed-size type, so omitting the size on this parameter changes nothing.
		prm = Me.DataAdapter.SelectCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@MaxRowsInPage", System.Data.SqlDbType.Int))
		' The page number and page size are passed straight to the procedure, which does the
		' paging. For example, setting @CurrentPage to 2 asks the procedure for the page it
		' numbers 2 at the given page size.
		prm = Me.DataAdapter.SelectCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@CurrentPage", System.Data.SqlDbType.Int, 4))
		' This parameter restricts the load to one register's receipts. It is the only filter this
		' command offers.
		prm = Me.DataAdapter.SelectCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@CashRegister_UniId", System.Data.SqlDbType.Int, 4))

		' The update command sends the same columns as the insert command, plus the key in two row
		' versions.
		Me.DataAdapter.UpdateCommand = Connection.CreateCommand()
		Me.DataAdapter.UpdateCommand.CommandText = "[istCashReceiptSP_Update]"
		Me.DataAdapter.UpdateCommand.CommandType = CommandType.StoredProcedure
		' Like the other commands, update is bound to the shared Connection, so an adapter update
		' runs all row changes on this one connection.
		Me.DataAdapter.UpdateCommand.Connection = Me.Connection

		prm = Me.DataAdapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
		' This parameter and the following ones up to cashrec_Comment mirror the insert command's
		' mapping, types and sizes column by column.
		prm = Me.DataAdapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_SysActive", System.Data.SqlDbType.Bit, 1, "cashrec_SysActive"))
		prm = Me.DataAdapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_cashreg_UniId", System.Data.SqlDbType.Int, 4, "cashrec_cashreg_UniId"))
		prm = Me.DataAdapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_office_TechId", System.Data.SqlDbType.Int, 4, "cashrec_office_TechId"))
		prm = Me.DataAdapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_user_TechId", System.Data.SqlDbType.Int, 4, "cashrec_user_TechId"))
		prm = Me.DataAdapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_res_TechId", System.Data.SqlDbType.Int, 4, "cashrec_res_TechId"))
		prm = Me.DataAdapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_inv_UniId", System.Data.SqlDbType.Int, 4, "cashrec_inv_UniId"))
		prm = Me.DataAdapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_supp_UniId", System.Data.SqlDbType.Int, 4, "cashrec_supp_UniId"))
		prm = Me.DataAdapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_insinv_UniId", System.Data.SqlDbType.Int, 4, "cashrec_insinv_UniId"))
		prm = Me.DataAdapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_tokentype_TechId", System.Data.SqlDbType.Int, 4, "cashrec_tokentype_TechId"))
		prm = Me.DataAdapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_Number", System.Data.SqlDbType.NVarChar, 10, "cashrec_Number"))
		prm = Me.DataAdapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_Date", System.Data.SqlDbType.DateTime, 8, "cashrec_Date"))
		prm = Me.DataAdapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_Name", System.Data.SqlDbType.NVarChar, 50, "cashrec_Name"))
		prm = Me.DataAdapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_curr_UniId", System.Data.SqlDbType.Int, 4, "cashrec_curr_UniId"))
		' The price fields use the same decimal(12,2) shape as on insert.
		prm = Me.DataAdapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_PriceSum", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(12, Byte), CType(2, Byte), "cashrec_PriceSum", System.Data.DataRowVersion.Current, Nothing))
		prm = Me.DataAdapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_PricePayed", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(12, Byte), CType(2, Byte), "cashrec_PricePayed", System.Data.DataRowVersion.Current, Nothing))
		' cashrec_PriceSumHUF and the numbered HUF prices keep scale 0 here as well.
		prm = Me.DataAdapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_PriceSumHUF", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(12, Byte), CType(0, Byte), "cashrec_PriceSumHUF", System.Data.DataRowVersion.Current, Nothing))
		prm = Me.DataAdapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_Item1", System.Data.SqlDbType.NVarChar, 100, "cashrec_Item1"))
		prm = Me.DataAdapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_Item2", System.Data.SqlDbType.NVarChar, 100, "cashrec_Item2"))
		prm = Me.DataAdapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_Item3", System.Data.SqlDbType.NVarChar, 100, "cashrec_Item3"))
		prm = Me.DataAdapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_Price1", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(12, Byte), CType(2, Byte), "cashrec_Price1", System.Data.DataRowVersion.Current, Nothing))
		prm = Me.DataAdapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_Price2", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(12, Byte), CType(2, Byte), "cashrec_Price2", System.Data.DataRowVersion.Current, Nothing))
		prm = Me.DataAdapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_Price3", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(12, Byte), CType(2, Byte), "cashrec_Price3", System.Data.DataRowVersion.Current, Nothing))
		prm = Me.DataAdapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_PriceHUF1", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(12, Byte), CType(0, Byte), "cashrec_PriceHUF1", System.Data.DataRowVersion.Current, Nothing))
		prm = Me.DataAdapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_PriceHUF2", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(12, Byte), CType(0, Byte), "cashrec_PriceHUF2", System.Data.DataRowVersion.Current, Nothing))
		prm = Me.DataAdapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_PriceHUF3", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(12, Byte), CType(0, Byte), "cashrec_PriceHUF3", System.Data.DataRowVersion.Current, Nothing))
		prm = Me.DataAdapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_pretence_UniId", System.Data.SqlDbType.Int, 4, "cashrec_pretence_UniId"))
		prm = Me.DataAdapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_Printed", System.Data.SqlDbType.Bit, 1, "cashrec_Printed"))
		prm = Me.DataAdapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_Storno", System.Data.SqlDbType.Bit, 1, "cashrec_Storno"))
		prm = Me.DataAdapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_TransNumber", System.Data.SqlDbType.NVarChar, 20, "cashrec_TransNumber"))
		prm = Me.DataAdapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_BankAccountNumber", System.Data.SqlDbType.NVarChar, 20, "cashrec_BankAccountNumber"))
		prm = Me.DataAdapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_TokenNumber", System.Data.SqlDbType.NVarChar, 200, "cashrec_TokenNumber"))
		prm = Me.DataAdapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_TokenMemberNumber", System.Data.SqlDbType.NVarChar, 20, "cashrec_TokenMemberNumber"))
		prm = Me.DataAdapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_Delivered", System.Data.SqlDbType.Bit, 1, "cashrec_Delivered"))
		prm = Me.DataAdapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_DeliveredDate", System.Data.SqlDbType.DateTime, 8, "cashrec_DeliveredDate"))
		prm = Me.DataAdapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_PositionNumber", System.Data.SqlDbType.NVarChar, 30, "cashrec_PositionNumber"))
		prm = Me.DataAdapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_TokenCardNumber", System.Data.SqlDbType.NVarChar, 19, "cashrec_TokenCardNumber"))
		prm = Me.DataAdapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_TokenLicenseNumber", System.Data.SqlDbType.NVarChar, 8, "cashrec_TokenLicenseNumber"))
		prm = Me.DataAdapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_BankReceiptNumber", System.Data.SqlDbType.NVarChar, 50, "cashrec_BankReceiptNumber"))
		prm = Me.DataAdapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_BankReceiptDate", System.Data.SqlDbType.DateTime, 8, "cashrec_BankReceiptDate"))
		prm = Me.DataAdapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_Comment", System.Data.SqlDbType.NVarChar, 500, "cashrec_Comment"))
		' The key from the row's Original version tells the procedure which database row to
		' change, even if the key was edited in the row since loading.
		prm = Me.DataAdapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_cashrec_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "cashrec_UniId", System.Data.DataRowVersion.Original, Nothing))
		' The key's Current version is sent as a second parameter, so the procedure receives both
		' the loaded key and the row's present key. If the key was not edited, the two are equal.
		prm = Me.DataAdapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_UniId", System.Data.SqlDbType.Int, 4, "cashrec_UniId"))
		' cashrec_PriceBase comes after the key parameters but is passed by name, so its position
		' has no effect.
		prm = Me.DataAdapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashrec_PriceBase", System.Data.SqlDbType.Decimal, 9, System.Data.ParameterDirection.Input, False, CType(12, Byte), CType(2, Byte), "cashrec_PriceBase", System.Data.DataRowVersion.Current, Nothing))
	End Sub

End Class
