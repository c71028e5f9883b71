' Binds the istCashRegister table of a typed CashRegisterDS dataset to SQL Server through the
' AbstractModel base class. The constructor passes the connection to the base and creates the
' dataset. It exposes that dataset's table as Table, gives the filter adapter a plain SELECT as
' its starting text, and then calls InitSqlCommands. That method attaches four stored-procedure
' commands to DataAdapter, so filling and saving rows through that adapter runs
' istCashRegisterSP_Select, _Insert, _Update and _Delete. Each parameter is tied to a dataset
' column by its source column name.
Option Explicit On 
Imports CaltaVik
''' <summary>
''' Every member used here but not declared here (DS, Table, Connection, DataAdapter,
''' FilterDataAdapter) comes from AbstractModel.
''' </summary>
Public Class CashRegisterModel
    Inherits AbstractModel

#Region " Static SQL statements "

    ''' <summary>
    ''' Unfiltered query returning every column of every row; it is only the base text of the filter
    ''' adapter, while DataAdapter reads through the stored procedure set up below.
    ''' </summary>
    Private Shared SQL_CASHREGISTER_SELECT As String = _
                "SELECT * FROM istCashRegister"

#End Region

    Public Sub New(ByVal Connection As System.Data.SqlClient.SqlConnection)
        MyBase.New(Connection)

        ' DS is held under the base's general type, so the new typed dataset must be created
        ' before Table can be taken from it.
        DS = New CashRegisterDS
        ' The cast to CashRegisterDS is needed to reach the generated istCashRegister table; it
        ' cannot fail here because DS was assigned on the previous line.
        Table = DirectCast(DS, CashRegisterDS).istCashRegister

        'alap parancs beállítása a filteradapterhez
        FilterDataAdapter.SelectCommand.CommandText = SQL_CASHREGISTER_SELECT

        ' Whatever commands DataAdapter held before this call are replaced by the stored-procedure
        ' commands built here.
        InitSqlCommands()
    End Sub

    ''' <summary>
    ''' Builds each command the same way: create it from the connection, name the procedure, mark it
    ''' StoredProcedure, then add parameters. SqlClient binds stored-procedure parameters by name,
    ''' so the differing order of the insert and update lists has no effect. Each name must match
    ''' the procedure's declaration.
    ''' </summary>
    Private Sub InitSqlCommands()

        Me.DataAdapter.DeleteCommand = Me.Connection.CreateCommand
        Me.DataAdapter.DeleteCommand.CommandText = "[istCashRegisterSP_Delete]"
        Me.DataAdapter.DeleteCommand.CommandType = System.Data.CommandType.StoredProcedure
        Me.DataAdapter.DeleteCommand.Connection = Me.Connection
        ' RETURN_VALUE receives the procedure's integer return code after execution; its empty
        ' source column ties it to no dataset column.
        Me.DataAdapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        ' Delete finds the row only by the key it had when loaded (Original version), so a row
        ' whose key was edited in memory still targets the database row it came from.
        Me.DataAdapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_cashreg_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "cashreg_UniId", System.Data.DataRowVersion.Original, Nothing))

        ' Insert sends every editable column but no cashreg_UniId, so the key is never supplied
        ' from the row.
        Me.DataAdapter.InsertCommand = Me.Connection.CreateCommand
        Me.DataAdapter.InsertCommand.CommandText = "[istCashRegisterSP_Insert]"
        Me.DataAdapter.InsertCommand.CommandType = System.Data.CommandType.StoredProcedure
        Me.DataAdapter.InsertCommand.Connection = Me.Connection
        Me.DataAdapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        ' The four-argument SqlParameter maps to the Current version of the named column; the
        ' sizes given for Bit and Int are fixed by the type anyway.
        Me.DataAdapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashreg_SysActive", System.Data.SqlDbType.Bit, 1, "cashreg_SysActive"))
        Me.DataAdapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashreg_center_TechId", System.Data.SqlDbType.Int, 4, "cashreg_center_TechId"))
        Me.DataAdapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashreg_office_TechId", System.Data.SqlDbType.Int, 4, "cashreg_office_TechId"))
        Me.DataAdapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashreg_user_TechId", System.Data.SqlDbType.Int, 4, "cashreg_user_TechId"))
        Me.DataAdapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashreg_curr_UniId", System.Data.SqlDbType.Int, 4, "cashreg_curr_UniId"))
        Me.DataAdapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashreg_cashregtype_UniId", System.Data.SqlDbType.Int, 4, "cashreg_cashregtype_UniId"))
        Me.DataAdapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashreg_Name", System.Data.SqlDbType.NVarChar, 50, "cashreg_Name"))
        Me.DataAdapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashreg_InOut", System.Data.SqlDbType.Bit, 1, "cashreg_InOut"))
        Me.DataAdapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashreg_Prefix", System.Data.SqlDbType.NVarChar, 10, "cashreg_Prefix"))
        Me.DataAdapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashreg_BookKeeping", System.Data.SqlDbType.Bit, 1, "cashreg_BookKeeping"))
        Me.DataAdapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashreg_T", System.Data.SqlDbType.Bit, 1, "cashreg_T"))
        Me.DataAdapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashreg_K", System.Data.SqlDbType.Bit, 1, "cashreg_K"))
        Me.DataAdapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashreg_Number_T", System.Data.SqlDbType.NVarChar, 20, "cashreg_Number_T"))
        Me.DataAdapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashreg_Number_K", System.Data.SqlDbType.NVarChar, 20, "cashreg_Number_K"))
        Me.DataAdapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashreg_bankacc_UniId", System.Data.SqlDbType.Int, 4, "cashreg_bankacc_UniId"))
        ' NVarChar values longer than the given size are cut to that size when sent; for example,
        ' a RegisterBook of "ABCDEF" would reach the procedure as "ABCD".
        Me.DataAdapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashreg_RegisterBook", System.Data.SqlDbType.NVarChar, 4, "cashreg_RegisterBook"))

        ' Select takes only the return value, so the rows filled are whatever the procedure
        ' returns without any argument from this class.
        Me.DataAdapter.SelectCommand = Me.Connection.CreateCommand
        Me.DataAdapter.SelectCommand.CommandText = "[istCashRegisterSP_Select]"
        Me.DataAdapter.SelectCommand.CommandType = System.Data.CommandType.StoredProcedure
        Me.DataAdapter.SelectCommand.Connection = Me.Connection
        Me.DataAdapter.SelectCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))

        ' Update sends the same editable columns as insert plus both versions of the key.
        Me.DataAdapter.UpdateCommand = Me.Connection.CreateCommand
        Me.DataAdapter.UpdateCommand.CommandText = "[istCashRegisterSP_Update]"
        Me.DataAdapter.UpdateCommand.CommandType = System.Data.CommandType.StoredProcedure
        Me.DataAdapter.UpdateCommand.Connection = Me.Connection
        Me.DataAdapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.DataAdapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashreg_SysActive", System.Data.SqlDbType.Bit, 1, "cashreg_SysActive"))
        Me.DataAdapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashreg_center_TechId", System.Data.SqlDbType.Int, 4, "cashreg_center_TechId"))
        Me.DataAdapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashreg_office_TechId", System.Data.SqlDbType.Int, 4, "cashreg_office_TechId"))
        Me.DataAdapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashreg_user_TechId", System.Data.SqlDbType.Int, 4, "cashreg_user_TechId"))
        Me.DataAdapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashreg_curr_UniId", System.Data.SqlDbType.Int, 4, "cashreg_curr_UniId"))
        Me.DataAdapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashreg_cashregtype_UniId", System.Data.SqlDbType.Int, 4, "cashreg_cashregtype_UniId"))
        Me.DataAdapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashreg_Name", System.Data.SqlDbType.NVarChar, 50, "cashreg_Name"))
        Me.DataAdapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashreg_InOut", System.Data.SqlDbType.Bit, 1, "cashreg_InOut"))
        Me.DataAdapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashreg_Prefix", System.Data.SqlDbType.NVarChar, 10, "cashreg_Prefix"))
        ' The Original key locates the stored row even if the key was changed in the dataset.
        Me.DataAdapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_cashreg_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "cashreg_UniId", System.Data.DataRowVersion.Original, Nothing))
        ' The Current key is sent alongside, so the procedure sees both the row to find and the
        ' key as it now stands.
        Me.DataAdapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashreg_UniId", System.Data.SqlDbType.Int, 4, "cashreg_UniId"))
        Me.DataAdapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashreg_T", System.Data.SqlDbType.Bit, 1, "cashreg_T"))
        Me.DataAdapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashreg_K", System.Data.SqlDbType.Bit, 1, "cashreg_K"))
        Me.DataAdapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashreg_Number_T", System.Data.SqlDbType.NVarChar, 20, "cashreg_Number_T"))
        Me.DataAdapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashreg_Number_K", System.Data.SqlDbType.NVarChar, 20, "cashreg_Number_K"))
        Me.DataAdapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashreg_BookKeeping", System.Data.SqlDbType.Bit, 1, "cashreg_BookKeeping"))
        Me.DataAdapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashreg_bankacc_UniId", System.Data.SqlDbType.Int, 4, "cashreg_bankacc_UniId"))
        ' RegisterBook has the same 4-character limit as on insert, so both paths truncate a long
        ' value the same way.
        Me.DataAdapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashreg_RegisterBook", System.Data.SqlDbType.NVarChar, 4, "cashreg_RegisterBook"))
    End Sub

End Class
