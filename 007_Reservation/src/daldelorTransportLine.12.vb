Partial Public Class daldelorTransportLine
    Inherits CaltaVik.DataForm

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart10()
        '
        'TransLineDA
        '
        Me.TransLineDA.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "istTransportLine", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("transline_UniId", "transline_UniId"), New System.Data.Common.DataColumnMapping("transline_SysActive", "transline_SysActive"), New System.Data.Common.DataColumnMapping("transline_transtype_UniId", "transline_transtype_UniId"), New System.Data.Common.DataColumnMapping("transline_client_TechId", "transline_client_TechId"), New System.Data.Common.DataColumnMapping("transline_Name", "transline_Name"), New System.Data.Common.DataColumnMapping("transline_Number", "transline_Number"), New System.Data.Common.DataColumnMapping("transline_Comment", "transline_Comment"), New System.Data.Common.DataColumnMapping("transline_UseStageCont", "transline_UseStageCont"), New System.Data.Common.DataColumnMapping("transline_Caption", "transline_Caption"), New System.Data.Common.DataColumnMapping("client_Name", "client_Name"), New System.Data.Common.DataColumnMapping("transline_Active", "transline_Active")})})
        Me.TransLineDA.UpdateCommand = Me.SqlUpdateCommand1
        '
        'SqlDeleteCommand1
        '
        Me.SqlDeleteCommand1.CommandText = "[istTransportLineSP_Delete]"
        Me.SqlDeleteCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlDeleteCommand1.Connection = Me.Connection
        Me.SqlDeleteCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlDeleteCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_transline_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "transline_UniId", System.Data.DataRowVersion.Original, Nothing))
        '
        'SqlInsertCommand1
        '
        Me.SqlInsertCommand1.CommandText = "[istTransportLineSP_Insert]"
        Me.SqlInsertCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlInsertCommand1.Connection = Me.Connection
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@transline_SysActive", System.Data.SqlDbType.Bit, 1, "transline_SysActive"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@transline_transtype_UniId", System.Data.SqlDbType.Int, 4, "transline_transtype_UniId"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@transline_client_TechId", System.Data.SqlDbType.Int, 4, "transline_client_TechId"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@transline_Name", System.Data.SqlDbType.NVarChar, 50, "transline_Name"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@transline_Number", System.Data.SqlDbType.NVarChar, 20, "transline_Number"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@transline_Comment", System.Data.SqlDbType.NVarChar, 500, "transline_Comment"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@transline_UseStageCont", System.Data.SqlDbType.Bit, 1, "transline_UseStageCont"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@transline_Active", System.Data.SqlDbType.Bit, 1, "transline_Active"))
        '
        'SqlSelectCommand1
        '
        Me.SqlSelectCommand1.CommandText = "[istTransportLineSP_Select]"
        Me.SqlSelectCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlSelectCommand1.Connection = Me.Connection
        Me.SqlSelectCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        '
        'SqlUpdateCommand1
        '
        Me.SqlUpdateCommand1.CommandText = "[istTransportLineSP_Update]"
        Me.SqlUpdateCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlUpdateCommand1.Connection = Me.Connection
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@transline_SysActive", System.Data.SqlDbType.Bit, 1, "transline_SysActive"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@transline_transtype_UniId", System.Data.SqlDbType.Int, 4, "transline_transtype_UniId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@transline_client_TechId", System.Data.SqlDbType.Int, 4, "transline_client_TechId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@transline_Name", System.Data.SqlDbType.NVarChar, 50, "transline_Name"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@transline_Number", System.Data.SqlDbType.NVarChar, 20, "transline_Number"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@transline_Comment", System.Data.SqlDbType.NVarChar, 500, "transline_Comment"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_transline_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "transline_UniId", System.Data.DataRowVersion.Original, Nothing))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@transline_UniId", System.Data.SqlDbType.Int, 4, "transline_UniId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@transline_UseStageCont", System.Data.SqlDbType.Int, 4, "transline_UseStageCont"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@transline_Active", System.Data.SqlDbType.Bit, 1, "transline_Active"))
        '
        'TransStationDA
        '
        Me.TransStationDA.DeleteCommand = Me.SqlDeleteCommand2
        Me.TransStationDA.InsertCommand = Me.SqlInsertCommand2
        Me.TransStationDA.SelectCommand = Me.SqlSelectCommand2
        Me.TransStationDA.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "istTransportStation", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("transstation_UniId", "transstation_UniId"), New System.Data.Common.DataColumnMapping("transstation_SysActive", "transstation_SysActive"), New System.Data.Common.DataColumnMapping("transstation_transline_UniId", "transstation_transline_UniId"), New System.Data.Common.DataColumnMapping("transstation_city_UniId", "transstation_city_UniId"), New System.Data.Common.DataColumnMapping("transstation_airport_UniId", "transstation_airport_UniId"), New System.Data.Common.DataColumnMapping("transstation_Name", "transstation_Name"), New System.Data.Common.DataColumnMapping("transstation_AppointmentTime", "transstation_AppointmentTime"), New System.Data.Common.DataColumnMapping("transstation_DepartureTime", "transstation_DepartureTime"), New System.Data.Common.DataColumnMapping("transstation_ArriveTime", "transstation_ArriveTime"), New System.Data.Common.DataColumnMapping("transstation_Number", "transstation_Number")})})
        Me.TransStationDA.UpdateCommand = Me.SqlUpdateCommand2
        '
        'SqlDeleteCommand2
        '
        Me.SqlDeleteCommand2.CommandText = "[istTransportStationSP_Delete]"
        Me.SqlDeleteCommand2.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlDeleteCommand2.Connection = Me.Connection
        Me.SqlDeleteCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlDeleteCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_transstation_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "transstation_UniId", System.Data.DataRowVersion.Original, Nothing))
        '
        'SqlInsertCommand2
        '
        Me.SqlInsertCommand2.CommandText = "[istTransportStationSP_Insert]"
        Me.SqlInsertCommand2.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlInsertCommand2.Connection = Me.Connection
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@transstation_SysActive", System.Data.SqlDbType.Bit, 1, "transstation_SysActive"))
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@transstation_transline_UniId", System.Data.SqlDbType.Int, 4, "transstation_transline_UniId"))
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@transstation_city_UniId", System.Data.SqlDbType.Int, 4, "transstation_city_UniId"))
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@transstation_airport_UniId", System.Data.SqlDbType.Int, 4, "transstation_airport_UniId"))
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@transstation_Name", System.Data.SqlDbType.NVarChar, 200, "transstation_Name"))
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@transstation_Number", System.Data.SqlDbType.Int, 4, "transstation_Number"))
        '
        'SqlSelectCommand2
        '
        Me.SqlSelectCommand2.CommandText = "[istTransportStationSP_Select]"
        Me.SqlSelectCommand2.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlSelectCommand2.Connection = Me.Connection
        Me.SqlSelectCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlSelectCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@transstation_transline_UniId", System.Data.SqlDbType.Int, 4))
        '
        'SqlUpdateCommand2
        '
        Me.SqlUpdateCommand2.CommandText = "[istTransportStationSP_Update]"
        Me.SqlUpdateCommand2.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlUpdateCommand2.Connection = Me.Connection
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@transstation_SysActive", System.Data.SqlDbType.Bit, 1, "transstation_SysActive"))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@transstation_transline_UniId", System.Data.SqlDbType.Int, 4, "transstation_transline_UniId"))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@transstation_city_UniId", System.Data.SqlDbType.Int, 4, "transstation_city_UniId"))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@transstation_airport_UniId", System.Data.SqlDbType.Int, 4, "transstation_airport_UniId"))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@transstation_Name", System.Data.SqlDbType.NVarChar, 200, "transstation_Name"))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_transstation_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "transstation_UniId", System.Data.DataRowVersion.Original, Nothing))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@transstation_UniId", System.Data.SqlDbType.Int, 4, "transstation_UniId"))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@transstation_Number", System.Data.SqlDbType.Int, 4, "transstation_Number"))
        '
        'TransContDA
        '
        Me.TransContDA.DeleteCommand = Me.SqlDeleteCommand3
        Me.TransContDA.InsertCommand = Me.SqlInsertCommand3
        Me.TransContDA.SelectCommand = Me.SqlSelectCommand3
        Me.TransContDA.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "istTransportLine", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("transcont_UniId", "transcont_UniId"), New System.Data.Common.DataColumnMapping("transcont_SysActive", "transcont_SysActive"), New System.Data.Common.DataColumnMapping("transcont_transline_UniId", "transcont_transline_UniId"), New System.Data.Common.DataColumnMapping("transcont_bustype_UniId", "transcont_bustype_UniId"), New System.Data.Common.DataColumnMapping("transcont_DateTimeFrom", "transcont_DateTimeFrom"), New System.Data.Common.DataColumnMapping("transcont_DateTimeTo", "transcont_DateTimeTo"), New System.Data.Common.DataColumnMapping("transcont_Amount", "transcont_Amount"), New System.Data.Common.DataColumnMapping("transcont_ts", "transcont_ts"), New System.Data.Common.DataColumnMapping("transcont_B2B", "transcont_B2B"), New System.Data.Common.DataColumnMapping("transcont_B2C", "transcont_B2C"), New System.Data.Common.DataColumnMapping("transcont_Active", "transcont_Active")})})
        Me.TransContDA.UpdateCommand = Me.SqlUpdateCommand3
        '
        'SqlDeleteCommand3
        '
        Me.SqlDeleteCommand3.CommandText = "[istTransportContSP_Delete]"
        Me.SqlDeleteCommand3.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlDeleteCommand3.Connection = Me.Connection
        Me.SqlDeleteCommand3.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlDeleteCommand3.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_transcont_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "transcont_UniId", System.Data.DataRowVersion.Original, Nothing))
        '
        'SqlInsertCommand3
        '
        Me.SqlInsertCommand3.CommandText = "[istTransportContSP_Insert]"
        Me.SqlInsertCommand3.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlInsertCommand3.Connection = Me.Connection
        Me.SqlInsertCommand3.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlInsertCommand3.Parameters.Add(New System.Data.SqlClient.SqlParameter("@transcont_SysActive", System.Data.SqlDbType.Bit, 1, "transcont_SysActive"))
        Me.SqlInsertCommand3.Parameters.Add(New System.Data.SqlClient.SqlParameter("@transcont_transline_UniId", System.Data.SqlDbType.Int, 4, "transcont_transline_UniId"))
        Me.SqlInsertCommand3.Parameters.Add(New System.Data.SqlClient.SqlParameter("@transcont_bustype_UniId", System.Data.SqlDbType.Int, 4, "transcont_bustype_UniId"))
        Me.SqlInsertCommand3.Parameters.Add(New System.Data.SqlClient.SqlParameter("@transcont_DateTimeFrom", System.Data.SqlDbType.DateTime, 4, "transcont_DateTimeFrom"))
        Me.SqlInsertCommand3.Parameters.Add(New System.Data.SqlClient.SqlParameter("@transcont_DateTimeTo", System.Data.SqlDbType.DateTime, 4, "transcont_DateTimeTo"))
        Me.SqlInsertCommand3.Parameters.Add(New System.Data.SqlClient.SqlParameter("@transcont_Amount", System.Data.SqlDbType.Int, 4, "transcont_Amount"))
        Me.SqlInsertCommand3.Parameters.Add(New System.Data.SqlClient.SqlParameter("@transcont_B2B", System.Data.SqlDbType.Int, 4, "transcont_B2B"))
        Me.SqlInsertCommand3.Parameters.Add(New System.Data.SqlClient.SqlParameter("@transcont_B2C", System.Data.SqlDbType.Int, 4, "transcont_B2C"))
        Me.SqlInsertCommand3.Parameters.Add(New System.Data.SqlClient.SqlParameter("@transcont_Active", System.Data.SqlDbType.Bit, 1, "transcont_Active"))
        Me.SqlInsertCommand3.Parameters.Add(New System.Data.SqlClient.SqlParameter("@transcont_ttt_UniId", System.Data.SqlDbType.Int, 4, "transcont_ttt_UniId"))
        '
        'SqlSelectCommand3
        '
        Me.SqlSelectCommand3.CommandText = "[istTransportContSP_Select]"
        Me.SqlSelectCommand3.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlSelectCommand3.Connection = Me.Connection
        Me.SqlSelectCommand3.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlSelectCommand3.Parameters.Add(New System.Data.SqlClient.SqlParameter("@transcont_transline_UniId", System.Data.SqlDbType.Int, 4))
        Me.SqlSelectCommand3.Parameters.Add(New System.Data.SqlClient.SqlParameter("@DateFilterType", System.Data.SqlDbType.Int, 4))
        Me.SqlSelectCommand3.Parameters.Add(New System.Data.SqlClient.SqlParameter("@DateFrom", System.Data.SqlDbType.DateTime, 8))
        Me.SqlSelectCommand3.Parameters.Add(New System.Data.SqlClient.SqlParameter("@DateTo", System.Data.SqlDbType.DateTime, 8))
        '
        'SqlUpdateCommand3
        '
        Me.SqlUpdateCommand3.CommandText = "[istTransportContSP_Update]"
        Me.SqlUpdateCommand3.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlUpdateCommand3.Connection = Me.Connection
        Me.SqlUpdateCommand3.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlUpdateCommand3.Parameters.Add(New System.Data.SqlClient.SqlParameter("@transcont_UniId", System.Data.SqlDbType.Int, 4, "transcont_UniId"))
        Me.SqlUpdateCommand3.Parameters.Add(New System.Data.SqlClient.SqlParameter("@transcont_SysActive", System.Data.SqlDbType.Bit, 1, "transcont_SysActive"))
        Me.SqlUpdateCommand3.Parameters.Add(New System.Data.SqlClient.SqlParameter("@transcont_transline_UniId", System.Data.SqlDbType.Int, 4, "transcont_transline_UniId"))
        Me.SqlUpdateCommand3.Parameters.Add(New System.Data.SqlClient.SqlParameter("@transcont_bustype_UniId", System.Data.SqlDbType.Int, 4, "transcont_bustype_UniId"))
        Me.SqlUpdateCommand3.Parameters.Add(New System.Data.SqlClient.SqlParameter("@transcont_DateTimeFrom", System.Data.SqlDbType.DateTime, 4, "transcont_DateTimeFrom"))
        Me.SqlUpdateCommand3.Parameters.Add(New System.Data.SqlClient.SqlParameter("@transcont_DateTimeTo", System.Data.SqlDbType.DateTime, 4, "transcont_DateTimeTo"))
        Me.SqlUpdateCommand3.Parameters.Add(New System.Data.SqlClient.SqlParameter("@transcont_Amount", System.Data.SqlDbType.Int, 4, "transcont_Amount"))
        Me.SqlUpdateCommand3.Parameters.Add(New System.Data.SqlClient.SqlParameter("@transcont_B2B", System.Data.SqlDbType.Int, 4, "transcont_B2B"))
        Me.SqlUpdateCommand3.Parameters.Add(New System.Data.SqlClient.SqlParameter("@transcont_B2C", System.Data.SqlDbType.Int, 4, "transcont_B2C"))
        Me.SqlUpdateCommand3.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_transcont_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "transcont_UniId", System.Data.DataRowVersion.Original, Nothing))
        Me.SqlUpdateCommand3.Parameters.Add(New System.Data.SqlClient.SqlParameter("@transcont_Active", System.Data.SqlDbType.Bit, 1, "transcont_Active"))
        Me.SqlUpdateCommand3.Parameters.Add(New System.Data.SqlClient.SqlParameter("@transcont_ttt_UniId", System.Data.SqlDbType.Int, 4, "transcont_ttt_UniId"))
        '
        'TransStageDA
        '
        Me.TransStageDA.DeleteCommand = Me.SqlDeleteCommand4
        Me.TransStageDA.InsertCommand = Me.SqlInsertCommand4
        Me.TransStageDA.SelectCommand = Me.SqlSelectCommand4
        Me.TransStageDA.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "istTransportStage", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("transstage_UniId", "transstage_UniId"), New System.Data.Common.DataColumnMapping("transstage_SysActive", "transstage_SysActive"), New System.Data.Common.DataColumnMapping("transstage_transstation_UniId_Departure", "transstage_transstation_UniId_Departure"), New System.Data.Common.DataColumnMapping("transstage_transstation_UniId_Arrival", "transstage_transstation_UniId_Arrival"), New System.Data.Common.DataColumnMapping("transstage_Number", "transstage_Number")})})
        Me.TransStageDA.UpdateCommand = Me.SqlUpdateCommand4
        '
        'SqlDeleteCommand4
        '
        Me.SqlDeleteCommand4.CommandText = "[istTransportStageSP_Delete]"
        Me.SqlDeleteCommand4.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlDeleteCommand4.Connection = Me.Connection
        Me.SqlDeleteCommand4.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlDeleteCommand4.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_transstage_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "transstage_UniId", System.Data.DataRowVersion.Original, Nothing))
        '
        'SqlInsertCommand4
        '
        Me.SqlInsertCommand4.CommandText = "[istTransportStageSP_Insert]"
        Me.SqlInsertCommand4.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlInsertCommand4.Connection = Me.Connection
        Me.SqlInsertCommand4.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlInsertCommand4.Parameters.Add(New System.Data.SqlClient.SqlParameter("@transstage_SysActive", System.Data.SqlDbType.Bit, 1, "transstage_SysActive"))
        Me.SqlInsertCommand4.Parameters.Add(New System.Data.SqlClient.SqlParameter("@transstage_transstation_UniId_Departure", System.Data.SqlDbType.Int, 4, "transstage_transstation_UniId_Departure"))
        Me.SqlInsertCommand4.Parameters.Add(New System.Data.SqlClient.SqlParameter("@transstage_transstation_UniId_Arrival", System.Data.SqlDbType.Int, 4, "transstage_transstation_UniId_Arrival"))
        Me.SqlInsertCommand4.Parameters.Add(New System.Data.SqlClient.SqlParameter("@transstage_Number", System.Data.SqlDbType.Int, 4, "transstage_Number"))
        '
        'SqlSelectCommand4
        '
        Me.SqlSelectCommand4.CommandText = "[istTransportStageSP_Select]"
        Me.SqlSelectCommand4.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlSelectCommand4.Connection = Me.Connection
        Me.SqlSelectCommand4.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlSelectCommand4.Parameters.Add(New System.Data.SqlClient.SqlParameter("@transstation_transline_UniId", System.Data.SqlDbType.Int, 4))
        '
        'SqlUpdateCommand4
        '
        Me.SqlUpdateCommand4.CommandText = "[istTransportStageSP_Update]"
        Me.SqlUpdateCommand4.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlUpdateCommand4.Connection = Me.Connection
        Me.SqlUpdateCommand4.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlUpdateCommand4.Parameters.Add(New System.Data.SqlClient.SqlParameter("@transstage_SysActive", System.Data.SqlDbType.Bit, 1, "transstage_SysActive"))
        Me.SqlUpdateCommand4.Parameters.Add(New System.Data.SqlClient.SqlParameter("@transstage_transstation_UniId_Departure", System.Data.SqlDbType.Int, 4, "transstage_transstation_UniId_Departure"))
        Me.SqlUpdateCommand4.Parameters.Add(New System.Data.SqlClient.SqlParameter("@transstage_transstation_UniId_Arrival", System.Data.SqlDbType.Int, 4, "transstage_transstation_UniId_Arrival"))
        Me.SqlUpdateCommand4.Parameters.Add(New System.Data.SqlClient.SqlParameter("@transstage_Number", System.Data.SqlDbType.Int, 4, "transstage_Number"))
        Me.SqlUpdateCommand4.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_transstage_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "transstage_UniId", System.Data.DataRowVersion.Original, Nothing))
        Me.SqlUpdateCommand4.Parameters.Add(New System.Data.SqlClient.SqlParameter("@transstage_UniId", System.Data.SqlDbType.Int, 4, "transstage_UniId"))
        '
        'TransStageView
        '
        Me.TransStageView.Table = Me.TransportLineDS.istTransportStage
        '
        'TransStageGroupDA
        '
        Me.TransStageGroupDA.DeleteCommand = Me.SqlDeleteCommand5
        Me.TransStageGroupDA.InsertCommand = Me.SqlInsertCommand5
        Me.TransStageGroupDA.SelectCommand = Me.SqlSelectCommand5
        Me.TransStageGroupDA.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "istTransportStageGroup", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("transstagegroup_UniId", "transstagegroup_UniId"), New System.Data.Common.DataColumnMapping("transstagegroup_SysActive", "transstagegroup_SysActive"), New System.Data.Common.DataColumnMapping("transstagegroup_transstage_UniId_Main", "transstagegroup_transstage_UniId_Main"), New System.Data.Common.DataColumnMapping("transstagegroup_transstage_UniId_Sub", "transstagegroup_transstage_UniId_Sub")})})
        Me.TransStageGroupDA.UpdateCommand = Me.SqlUpdateCommand5
        '
        'SqlDeleteCommand5
        '
        Me.SqlDeleteCommand5.CommandText = "[istTransportStageGroupSP_Delete]"
        Me.SqlDeleteCommand5.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlDeleteCommand5.Connection = Me.Connection
        Me.SqlDeleteCommand5.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlDeleteCommand5.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_transstagegroup_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "transstagegroup_UniId", System.Data.DataRowVersion.Original, Nothing))
        '
        'SqlInsertCommand5
        '
        Me.SqlInsertCommand5.CommandText = "[istTransportStageGroupSP_Insert]"
        Me.SqlInsertCommand5.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlInsertCommand5.Connection = Me.Connection
        Me.SqlInsertCommand5.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlInsertCommand5.Parameters.Add(New System.Data.SqlClient.SqlParameter("@transstagegroup_SysActive", System.Data.SqlDbType.Bit, 1, "transstagegroup_SysActive"))
        Me.SqlInsertCommand5.Parameters.Add(New System.Data.SqlClient.SqlParameter("@transstagegroup_transstage_UniId_Main", System.Data.SqlDbType.Int, 4, "transstagegroup_transstage_UniId_Main"))
        Me.SqlInsertCommand5.Parameters.Add(New System.Data.SqlClient.SqlParameter("@transstagegroup_transstage_UniId_Sub", System.Data.SqlDbType.Int, 4, "transstagegroup_transstage_UniId_Sub"))
        '
        'SqlSelectCommand5
        '
        Me.SqlSelectCommand5.CommandText = "[istTransportStageGroupSP_Select]"
        Me.SqlSelectCommand5.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlSelectCommand5.Connection = Me.Connection
        Me.SqlSelectCommand5.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlSelectCommand5.Parameters.Add(New System.Data.SqlClient.SqlParameter("@transstation_transline_UniId", System.Data.SqlDbType.Int, 4))
        '
        'SqlUpdateCommand5
        '
        Me.SqlUpdateCommand5.CommandText = "[istTransportStageGroupSP_Update]"
        Me.SqlUpdateCommand5.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlUpdateCommand5.Connection = Me.Connection
        Me.SqlUpdateCommand5.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlUpdateCommand5.Parameters.Add(New System.Data.SqlClient.SqlParameter("@transstagegroup_SysActive", System.Data.SqlDbType.Bit, 1, "transstagegroup_SysActive"))
        Me.SqlUpdateCommand5.Parameters.Add(New System.Data.SqlClient.SqlParameter("@transstagegroup_transstage_UniId_Main", System.Data.SqlDbType.Int, 4, "transstagegroup_transstage_UniId_Main"))
        Me.SqlUpdateCommand5.Parameters.Add(New System.Data.SqlClient.SqlParameter("@transstagegroup_transstage_UniId_Sub", System.Data.SqlDbType.Int, 4, "transstagegroup_transstage_UniId_Sub"))
        Me.SqlUpdateCommand5.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_transstagegroup_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "transstagegroup_UniId", System.Data.DataRowVersion.Original, Nothing))
        Me.SqlUpdateCommand5.Parameters.Add(New System.Data.SqlClient.SqlParameter("@transstagegroup_UniId", System.Data.SqlDbType.Int, 4, "transstagegroup_UniId"))
        '
        'TransHeadCountDA
        '
        Me.TransHeadCountDA.DeleteCommand = Me.SqlDeleteCommand6
        Me.TransHeadCountDA.InsertCommand = Me.SqlInsertCommand6
        Me.TransHeadCountDA.SelectCommand = Me.SqlSelectCommand6
        Me.TransHeadCountDA.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "istTransportHeadCount", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("transheadcount_UniId", "transheadcount_UniId"), New System.Data.Common.DataColumnMapping("transheadcount_SysActive", "transheadcount_SysActive"), New System.Data.Common.DataColumnMapping("transheadcount_transstage_UniId", "transheadcount_transstage_UniId"), New System.Data.Common.DataColumnMapping("transheadcount_transcont_UniId", "transheadcount_transcont_UniId"), New System.Data.Common.DataColumnMapping("transheadcount_Booked", "transheadcount_Booked"), New System.Data.Common.DataColumnMapping("transheadcount_Exist", "transheadcount_Exist"), New System.Data.Common.DataColumnMapping("transcont_transline_UniId", "transcont_transline_UniId")})})
        Me.TransHeadCountDA.UpdateCommand = Me.SqlUpdateCommand6
        '
        'SqlDeleteCommand6
        '
        Me.SqlDeleteCommand6.CommandText = "[istTransportHeadCountSP_Delete]"
        Me.SqlDeleteCommand6.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlDeleteCommand6.Connection = Me.Connection
        Me.SqlDeleteCommand6.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlDeleteCommand6.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_transheadcount_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "transheadcount_UniId", System.Data.DataRowVersion.Original, Nothing))
        '
        'SqlInsertCommand6
        '
        Me.SqlInsertCommand6.CommandText = "[istTransportHeadCountSP_Insert]"
        Me.SqlInsertCommand6.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlInsertCommand6.Connection = Me.Connection
        Me.SqlInsertCommand6.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlInsertCommand6.Parameters.Add(New System.Data.SqlClient.SqlParameter("@transheadcount_SysActive", System.Data.SqlDbType.Bit, 1, "transheadcount_SysActive"))
        Me.SqlInsertCommand6.Parameters.Add(New System.Data.SqlClient.SqlParameter("@transheadcount_transstage_UniId", System.Data.SqlDbType.Int, 4, "transheadcount_transstage_UniId"))
        Me.SqlInsertCommand6.Parameters.Add(New System.Data.SqlClient.SqlParameter("@transheadcount_transcont_UniId", System.Data.SqlDbType.Int, 4, "transheadcount_transcont_UniId"))
        Me.SqlInsertCommand6.Parameters.Add(New System.Data.SqlClient.SqlParameter("@transheadcount_Booked", System.Data.SqlDbType.Int, 4, "transheadcount_Booked"))
        '
        'SqlSelectCommand6
        '
        Me.SqlSelectCommand6.CommandText = "[istTransportHeadCountSP_Select]"
        Me.SqlSelectCommand6.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlSelectCommand6.Connection = Me.Connection
        Me.SqlSelectCommand6.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlSelectCommand6.Parameters.Add(New System.Data.SqlClient.SqlParameter("@transcont_transline_UniId", System.Data.SqlDbType.Int, 4))
        '
        'SqlUpdateCommand6
        '
        Me.SqlUpdateCommand6.CommandText = "[istTransportHeadCountSP_Update]"
        Me.SqlUpdateCommand6.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlUpdateCommand6.Connection = Me.Connection
        Me.SqlUpdateCommand6.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlUpdateCommand6.Parameters.Add(New System.Data.SqlClient.SqlParameter("@transheadcount_SysActive", System.Data.SqlDbType.Bit, 1, "transheadcount_SysActive"))
        Me.SqlUpdateCommand6.Parameters.Add(New System.Data.SqlClient.SqlParameter("@transheadcount_transstage_UniId", System.Data.SqlDbType.Int, 4, "transheadcount_transstage_UniId"))
        Me.SqlUpdateCommand6.Parameters.Add(New System.Data.SqlClient.SqlParameter("@transheadcount_transcont_UniId", System.Data.SqlDbType.Int, 4, "transheadcount_transcont_UniId"))
        Me.SqlUpdateCommand6.Parameters.Add(New System.Data.SqlClient.SqlParameter("@transheadcount_Booked", System.Data.SqlDbType.Int, 4, "transheadcount_Booked"))
        Me.SqlUpdateCommand6.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_transheadcount_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "transheadcount_UniId", System.Data.DataRowVersion.Original, Nothing))
        Me.SqlUpdateCommand6.Parameters.Add(New System.Data.SqlClient.SqlParameter("@transheadcount_UniId", System.Data.SqlDbType.Int, 4, "transheadcount_UniId"))
        '
        'TransHeadCountView
        '
        Me.TransHeadCountView.Table = Me.TransportLineDS.istTransportHeadCount
        '
        'SeatDA
        '
        Me.SeatDA.DeleteCommand = Me.SqlDeleteCommand7
        Me.SeatDA.InsertCommand = Me.SqlInsertCommand7
        Me.SeatDA.SelectCommand = Me.SqlSelectCommand7
        Me.SeatDA.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "istSeatSP_Select", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("seat_UniId", "seat_UniId"), New System.Data.Common.DataColumnMapping("seat_SysActive", "seat_SysActive"), New System.Data.Common.DataColumnMapping("seat_resdetcont_UniId", "seat_resdetcont_UniId"), New System.Data.Common.DataColumnMapping("seat_respass_UniId", "seat_respass_UniId"), New System.Data.Common.DataColumnMapping("seat_transstation_UniId", "seat_transstation_UniId"), New System.Data.Common.DataColumnMapping("seat_ts", "seat_ts"), New System.Data.Common.DataColumnMapping("seat_busmap_UniId", "seat_busmap_UniId"), New System.Data.Common.DataColumnMapping("seat_headcont_UniId", "seat_headcont_UniId"), New System.Data.Common.DataColumnMapping("seat_transheadcount_UniId", "seat_transheadcount_UniId")})})
        Me.SeatDA.UpdateCommand = Me.SqlUpdateCommand7
        '
        'SqlDeleteCommand7
        '
        Me.SqlDeleteCommand7.CommandText = "[istSeatSP_Delete]"
        Me.SqlDeleteCommand7.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlDeleteCommand7.Connection = Me.Connection
        Me.SqlDeleteCommand7.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlDeleteCommand7.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_seat_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "seat_UniId", System.Data.DataRowVersion.Original, Nothing))
        '
        'SqlInsertCommand7
        '
        Me.SqlInsertCommand7.CommandText = "[istSeatSP_Insert]"
        Me.SqlInsertCommand7.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlInsertCommand7.Connection = Me.Connection
        Me.SqlInsertCommand7.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlInsertCommand7.Parameters.Add(New System.Data.SqlClient.SqlParameter("@seat_SysActive", System.Data.SqlDbType.Bit, 1, "seat_SysActive"))
        Me.SqlInsertCommand7.Parameters.Add(New System.Data.SqlClient.SqlParameter("@seat_respass_UniId", System.Data.SqlDbType.Int, 4, "seat_respass_UniId"))
        Me.SqlInsertCommand7.Parameters.Add(New System.Data.SqlClient.SqlParameter("@seat_busmap_UniId", System.Data.SqlDbType.Int, 4, "seat_busmap_UniId"))
        Me.SqlInsertCommand7.Parameters.Add(New System.Data.SqlClient.SqlParameter("@seat_headcont_UniId", System.Data.SqlDbType.Int, 4, "seat_headcont_UniId"))
        Me.SqlInsertCommand7.Parameters.Add(New System.Data.SqlClient.SqlParameter("@seat_transcont_UniId", System.Data.SqlDbType.Int, 4, "seat_transcont_UniId"))
        Me.SqlInsertCommand7.Parameters.Add(New System.Data.SqlClient.SqlParameter("@seat_transstage_UniId", System.Data.SqlDbType.Int, 4, "seat_transstage_UniId"))
        '
        'SqlSelectCommand7
        '
        Me.SqlSelectCommand7.CommandText = "[istSeatSP_Select]"
        Me.SqlSelectCommand7.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlSelectCommand7.Connection = Me.Connection
        Me.SqlSelectCommand7.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        '
        'SqlUpdateCommand7
        '
        Me.SqlUpdateCommand7.CommandText = "[istSeatSP_Update]"
        Me.SqlUpdateCommand7.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlUpdateCommand7.Connection = Me.Connection
        Me.SqlUpdateCommand7.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlUpdateCommand7.Parameters.Add(New System.Data.SqlClient.SqlParameter("@seat_SysActive", System.Data.SqlDbType.Bit, 1, "seat_SysActive"))
        Me.SqlUpdateCommand7.Parameters.Add(New System.Data.SqlClient.SqlParameter("@seat_respass_UniId", System.Data.SqlDbType.Int, 4, "seat_respass_UniId"))
        Me.SqlUpdateCommand7.Parameters.Add(New System.Data.SqlClient.SqlParameter("@seat_busmap_UniId", System.Data.SqlDbType.Int, 4, "seat_busmap_UniId"))
        Me.SqlUpdateCommand7.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_seat_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "seat_UniId", System.Data.DataRowVersion.Original, Nothing))
        Me.SqlUpdateCommand7.Parameters.Add(New System.Data.SqlClient.SqlParameter("@seat_UniId", System.Data.SqlDbType.Int, 4, "seat_UniId"))
        Me.SqlUpdateCommand7.Parameters.Add(New System.Data.SqlClient.SqlParameter("@seat_headcont_UniId", System.Data.SqlDbType.Int, 4, "seat_headcont_UniId"))
        Me.SqlUpdateCommand7.Parameters.Add(New System.Data.SqlClient.SqlParameter("@seat_transcont_UniId", System.Data.SqlDbType.Int, 4, "seat_transcont_UniId"))
        Me.SqlUpdateCommand7.Parameters.Add(New System.Data.SqlClient.SqlParameter("@seat_transstage_UniId", System.Data.SqlDbType.Int, 4, "seat_transstage_UniId"))
        '
        'TransTimeTableDA
        '
        Me.TransTimeTableDA.DeleteCommand = Me.SqlDeleteCommand8
        Me.TransTimeTableDA.InsertCommand = Me.SqlInsertCommand8
        Me.TransTimeTableDA.SelectCommand = Me.SqlSelectCommand8
        Me.TransTimeTableDA.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "istTransportTimeTable", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ttt_UniId", "ttt_UniId"), New System.Data.Common.DataColumnMapping("ttt_Name", "ttt_Name"), New System.Data.Common.DataColumnMapping("ttt_transline_UniId", "ttt_transline_UniId"), New System.Data.Common.DataColumnMapping("ttt_transcont_UniId", "ttt_transcont_UniId"), New System.Data.Common.DataColumnMapping("ttt_SysActive", "ttt_SysActive"), New System.Data.Common.DataColumnMapping("ttt_ts", "ttt_ts")})})
        Me.TransTimeTableDA.UpdateCommand = Me.SqlUpdateCommand8
        '
        'SqlDeleteCommand8
        '
        Me.SqlDeleteCommand8.CommandText = "[istTransportTimeTableSP_Delete]"
        Me.SqlDeleteCommand8.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlDeleteCommand8.Connection = Me.Connection
        Me.SqlDeleteCommand8.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlDeleteCommand8.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_ttt_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ttt_UniId", System.Data.DataRowVersion.Original, Nothing))
        '
        'SqlInsertCommand8
        '
        Me.SqlInsertCommand8.CommandText = "[istTransportTimeTableSP_Insert]"
        Me.SqlInsertCommand8.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlInsertCommand8.Connection = Me.Connection
        Me.SqlInsertCommand8.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlInsertCommand8.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ttt_Name", System.Data.SqlDbType.NVarChar, 50, "ttt_Name"))
        Me.SqlInsertCommand8.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ttt_transline_UniId", System.Data.SqlDbType.Int, 4, "ttt_transline_UniId"))
        Me.SqlInsertCommand8.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ttt_SysActive", System.Data.SqlDbType.Bit, 1, "ttt_SysActive"))
        Me.SqlInsertCommand8.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ttt_ts", System.Data.SqlDbType.DateTime, 8, "ttt_ts"))
        '
        'SqlSelectCommand8
        '
        Me.SqlSelectCommand8.CommandText = "[istTransportTimeTableSP_Select]"
        Me.SqlSelectCommand8.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlSelectCommand8.Connection = Me.Connection
        Me.SqlSelectCommand8.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlSelectCommand8.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ttt_transline_UniId", System.Data.SqlDbType.Int, 4))
        '
        'SqlUpdateCommand8
        '
        Me.SqlUpdateCommand8.CommandText = "[istTransportTimeTableSP_Update]"
        Me.SqlUpdateCommand8.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlUpdateCommand8.Connection = Me.Connection
        Me.SqlUpdateCommand8.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlUpdateCommand8.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ttt_Name", System.Data.SqlDbType.NVarChar, 50, "ttt_Name"))
        Me.SqlUpdateCommand8.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ttt_transline_UniId", System.Data.SqlDbType.Int, 4, "ttt_transline_UniId"))
        Me.SqlUpdateCommand8.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ttt_SysActive", System.Data.SqlDbType.Bit, 1, "ttt_SysActive"))
        Me.SqlUpdateCommand8.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ttt_ts", System.Data.SqlDbType.DateTime, 8, "ttt_ts"))
        Me.SqlUpdateCommand8.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_ttt_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ttt_UniId", System.Data.DataRowVersion.Original, Nothing))
        Me.SqlUpdateCommand8.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ttt_UniId", System.Data.SqlDbType.Int, 4, "ttt_UniId"))
        '
        'TransTimeTableDetailDA
        '
        Me.TransTimeTableDetailDA.DeleteCommand = Me.SqlDeleteCommand9
        Me.TransTimeTableDetailDA.InsertCommand = Me.SqlInsertCommand9
        Me.TransTimeTableDetailDA.SelectCommand = Me.SqlSelectCommand9
    End Sub

#End Region

End Class
