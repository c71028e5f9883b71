Imports CaltaVik.ModFunction
Imports CALSARO.Language
Imports CrystalDecisions.CrystalReports.Engine


Partial Public Class daldelorAccomodation
    Inherits CaltaVik.DataForm

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart6()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(daldelorAccomodation))
        '
        '_CommandHolder
        '
        Me._CommandHolder.ImageList = Me.ImageList
        Me._CommandHolder.Owner = Me
        Me._CommandHolder.SmoothImages = False
        Me._CommandHolder.UIStrings.Content = CType(resources.GetObject("_CommandHolder.UIStrings.Content"), String())
        '
        'AccomRoomTypeDA
        '
        Me.AccomRoomTypeDA.DeleteCommand = Me.SqlDeleteCommand2
        Me.AccomRoomTypeDA.InsertCommand = Me.SqlInsertCommand2
        Me.AccomRoomTypeDA.SelectCommand = Me.SqlSelectCommand2
        Me.AccomRoomTypeDA.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "istAccomRoomType", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("accomroomtype_UniId", "accomroomtype_UniId"), New System.Data.Common.DataColumnMapping("accomroomtype_Accom_UniId", "accomroomtype_Accom_UniId"), New System.Data.Common.DataColumnMapping("accomroomtype_RoomType_UniId", "accomroomtype_RoomType_UniId"), New System.Data.Common.DataColumnMapping("accomroomtype_Attribute", "accomroomtype_Attribute"), New System.Data.Common.DataColumnMapping("roomtype_Name", "roomtype_Name"), New System.Data.Common.DataColumnMapping("accomroomtype_Bed", "accomroomtype_Bed"), New System.Data.Common.DataColumnMapping("accomroomtype_ExtraBed", "accomroomtype_ExtraBed"), New System.Data.Common.DataColumnMapping("accomroomtype_SysActive", "accomroomtype_SysActive"), New System.Data.Common.DataColumnMapping("accomroomtype_DateHandler", "accomroomtype_DateHandler")})})
        Me.AccomRoomTypeDA.UpdateCommand = Me.SqlUpdateCommand2
        '
        'SqlDeleteCommand2
        '
        Me.SqlDeleteCommand2.CommandText = "[istAccomRoomTypeSP_Delete]"
        Me.SqlDeleteCommand2.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlDeleteCommand2.Connection = Me.Connection
        Me.SqlDeleteCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, 0, 0, "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlDeleteCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_accomroomtype_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, 0, 0, "accomroomtype_UniId", System.Data.DataRowVersion.Original, Nothing))
        '
        'SqlInsertCommand2
        '
        Me.SqlInsertCommand2.CommandText = "[istAccomRoomTypeSP_Insert]"
        Me.SqlInsertCommand2.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlInsertCommand2.Connection = Me.Connection
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, 0, 0, "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@accomroomtype_Accom_UniId", System.Data.SqlDbType.Int, 4, "accomroomtype_Accom_UniId"))
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@accomroomtype_RoomType_UniId", System.Data.SqlDbType.Int, 4, "accomroomtype_RoomType_UniId"))
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@accomroomtype_Attribute", System.Data.SqlDbType.NVarChar, 50, "accomroomtype_Attribute"))
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@accomroomtype_Bed", System.Data.SqlDbType.Int, 4, "accomroomtype_Bed"))
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@accomroomtype_ExtraBed", System.Data.SqlDbType.Int, 4, "accomroomtype_ExtraBed"))
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@accomroomtype_SysActive", System.Data.SqlDbType.Bit, 1, "accomroomtype_SysActive"))
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@accomroomtype_DateHandler", System.Data.SqlDbType.Bit, 1, "accomroomtype_DateHandler"))
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@accomroomtype_ForeignAttribute", System.Data.SqlDbType.NVarChar, 50, "accomroomtype_ForeignAttribute"))
        '
        'SqlSelectCommand2
        '
        Me.SqlSelectCommand2.CommandText = "[istAccomRoomTypeSP_Select]"
        Me.SqlSelectCommand2.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlSelectCommand2.Connection = Me.Connection
        Me.SqlSelectCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, 0, 0, "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlSelectCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@accomroomtype_accom_UniId", System.Data.SqlDbType.Int, 4))
        '
        'SqlUpdateCommand2
        '
        Me.SqlUpdateCommand2.CommandText = "[istAccomRoomTypeSP_Update]"
        Me.SqlUpdateCommand2.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlUpdateCommand2.Connection = Me.Connection
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, 0, 0, "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@accomroomtype_Accom_UniId", System.Data.SqlDbType.Int, 4, "accomroomtype_Accom_UniId"))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@accomroomtype_RoomType_UniId", System.Data.SqlDbType.Int, 4, "accomroomtype_RoomType_UniId"))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_accomroomtype_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, 0, 0, "accomroomtype_UniId", System.Data.DataRowVersion.Original, Nothing))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@accomroomtype_UniId", System.Data.SqlDbType.Int, 4, "accomroomtype_UniId"))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@accomroomtype_Attribute", System.Data.SqlDbType.NVarChar, 50, "accomroomtype_Attribute"))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@accomroomtype_Bed", System.Data.SqlDbType.Int, 4, "accomroomtype_Bed"))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@accomroomtype_ExtraBed", System.Data.SqlDbType.Int, 4, "accomroomtype_ExtraBed"))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@accomroomtype_SysActive", System.Data.SqlDbType.Bit, 1, "accomroomtype_SysActive"))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@accomroomtype_DateHandler", System.Data.SqlDbType.Bit, 1, "accomroomtype_DateHandler"))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@accomroomtype_ForeignAttribute", System.Data.SqlDbType.NVarChar, 50, "accomroomtype_ForeignAttribute"))
        '
        'AccomAttributeDA
        '
        Me.AccomAttributeDA.DeleteCommand = Me.SqlDeleteCommand3
        Me.AccomAttributeDA.InsertCommand = Me.SqlInsertCommand3
        Me.AccomAttributeDA.SelectCommand = Me.SqlSelectCommand3
        Me.AccomAttributeDA.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "istAccomAttribute", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("accomattr_UniId", "accomattr_UniId"), New System.Data.Common.DataColumnMapping("accomattr_SysActive", "accomattr_SysActive"), New System.Data.Common.DataColumnMapping("accomattr_accom_UniId", "accomattr_accom_UniId"), New System.Data.Common.DataColumnMapping("accomattr_accomattype_UniId", "accomattr_accomattype_UniId"), New System.Data.Common.DataColumnMapping("accomattr_ts", "accomattr_ts"), New System.Data.Common.DataColumnMapping("accomattype_Name", "accomattype_Name")})})
        Me.AccomAttributeDA.UpdateCommand = Me.SqlUpdateCommand3
        '
        'SqlDeleteCommand3
        '
        Me.SqlDeleteCommand3.CommandText = "[istAccomAttributeSP_Delete]"
        Me.SqlDeleteCommand3.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlDeleteCommand3.Connection = Me.Connection
        Me.SqlDeleteCommand3.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, 0, 0, "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlDeleteCommand3.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_accomattr_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, 0, 0, "accomattr_UniId", System.Data.DataRowVersion.Original, Nothing))
        '
        'SqlInsertCommand3
        '
        Me.SqlInsertCommand3.CommandText = "[istAccomAttributeSP_Insert]"
        Me.SqlInsertCommand3.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlInsertCommand3.Connection = Me.Connection
        Me.SqlInsertCommand3.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, 0, 0, "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlInsertCommand3.Parameters.Add(New System.Data.SqlClient.SqlParameter("@accomattr_SysActive", System.Data.SqlDbType.Bit, 1, "accomattr_SysActive"))
        Me.SqlInsertCommand3.Parameters.Add(New System.Data.SqlClient.SqlParameter("@accomattr_accom_UniId", System.Data.SqlDbType.Int, 4, "accomattr_accom_UniId"))
        Me.SqlInsertCommand3.Parameters.Add(New System.Data.SqlClient.SqlParameter("@accomattr_accomattype_UniId", System.Data.SqlDbType.Int, 4, "accomattr_accomattype_UniId"))
        '
        'SqlSelectCommand3
        '
        Me.SqlSelectCommand3.CommandText = "[istAccomAttributeSP_Select]"
        Me.SqlSelectCommand3.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlSelectCommand3.Connection = Me.Connection
        Me.SqlSelectCommand3.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, 0, 0, "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlSelectCommand3.Parameters.Add(New System.Data.SqlClient.SqlParameter("@accomattr_accom_UniId", System.Data.SqlDbType.Int, 4))
        '
        'SqlUpdateCommand3
        '
        Me.SqlUpdateCommand3.CommandText = "[istAccomAttributeSP_Update]"
        Me.SqlUpdateCommand3.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlUpdateCommand3.Connection = Me.Connection
        Me.SqlUpdateCommand3.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, 0, 0, "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlUpdateCommand3.Parameters.Add(New System.Data.SqlClient.SqlParameter("@accomattr_SysActive", System.Data.SqlDbType.Bit, 1, "accomattr_SysActive"))
        Me.SqlUpdateCommand3.Parameters.Add(New System.Data.SqlClient.SqlParameter("@accomattr_accom_UniId", System.Data.SqlDbType.Int, 4, "accomattr_accom_UniId"))
        Me.SqlUpdateCommand3.Parameters.Add(New System.Data.SqlClient.SqlParameter("@accomattr_accomattype_UniId", System.Data.SqlDbType.Int, 4, "accomattr_accomattype_UniId"))
        Me.SqlUpdateCommand3.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_accomattr_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, 0, 0, "accomattr_UniId", System.Data.DataRowVersion.Original, Nothing))
        Me.SqlUpdateCommand3.Parameters.Add(New System.Data.SqlClient.SqlParameter("@accomattr_UniId", System.Data.SqlDbType.Int, 4, "accomattr_UniId"))
        '
        'AccomodationDA
        '
        Me.AccomodationDA.DeleteCommand = Me.SqlDeleteCommand1
        Me.AccomodationDA.InsertCommand = Me.SqlInsertCommand1
        Me.AccomodationDA.SelectCommand = Me.SqlSelectCommand1
        Me.AccomodationDA.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "istAccomodation", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("accom_UniId", "accom_UniId"), New System.Data.Common.DataColumnMapping("accom_SysActive", "accom_SysActive"), New System.Data.Common.DataColumnMapping("accom_Name", "accom_Name"), New System.Data.Common.DataColumnMapping("accom_accomcat_UniId", "accom_accomcat_UniId"), New System.Data.Common.DataColumnMapping("accom_accomtype_UniId", "accom_accomtype_UniId"), New System.Data.Common.DataColumnMapping("accom_city_UniId", "accom_city_UniId"), New System.Data.Common.DataColumnMapping("accom_client_TechId", "accom_client_TechId"), New System.Data.Common.DataColumnMapping("accom_Code", "accom_Code"), New System.Data.Common.DataColumnMapping("accom_Comment", "accom_Comment"), New System.Data.Common.DataColumnMapping("accom_PostCode", "accom_PostCode"), New System.Data.Common.DataColumnMapping("accom_Address", "accom_Address"), New System.Data.Common.DataColumnMapping("accom_Phone", "accom_Phone"), New System.Data.Common.DataColumnMapping("accom_DayGuarantee", "accom_DayGuarantee"), New System.Data.Common.DataColumnMapping("accom_ts", "accom_ts"), New System.Data.Common.DataColumnMapping("client_Name", "client_Name")})})
        Me.AccomodationDA.UpdateCommand = Me.SqlUpdateCommand1
        '
        'SqlDeleteCommand1
        '
        Me.SqlDeleteCommand1.CommandText = "[istAccomodationSP_Delete]"
        Me.SqlDeleteCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlDeleteCommand1.Connection = Me.Connection
        Me.SqlDeleteCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, 0, 0, "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlDeleteCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_accom_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, 0, 0, "accom_UniId", System.Data.DataRowVersion.Original, Nothing))
        '
        'SqlInsertCommand1
        '
        Me.SqlInsertCommand1.CommandText = "[istAccomodationSP_Insert]"
        Me.SqlInsertCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlInsertCommand1.Connection = Me.Connection
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, 0, 0, "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@accom_SysActive", System.Data.SqlDbType.Bit, 1, "accom_SysActive"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@accom_Name", System.Data.SqlDbType.NVarChar, 100, "accom_Name"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@accom_accomcat_UniId", System.Data.SqlDbType.Int, 4, "accom_accomcat_UniId"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@accom_accomtype_UniId", System.Data.SqlDbType.Int, 4, "accom_accomtype_UniId"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@accom_city_UniId", System.Data.SqlDbType.Int, 4, "accom_city_UniId"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@accom_client_TechId", System.Data.SqlDbType.Int, 4, "accom_client_TechId"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@accom_Code", System.Data.SqlDbType.NVarChar, 10, "accom_Code"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@accom_Comment", System.Data.SqlDbType.NVarChar, 1000, "accom_Comment"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@accom_Address", System.Data.SqlDbType.NVarChar, 150, "accom_Address"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@accom_Phone", System.Data.SqlDbType.NVarChar, 50, "accom_Phone"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@accom_PostCode", System.Data.SqlDbType.NVarChar, 10, "accom_PostCode"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@accom_DayGuarantee", System.Data.SqlDbType.Int, 4, "accom_DayGuarantee"))
        '
        'SqlSelectCommand1
        '
        Me.SqlSelectCommand1.CommandText = "[istAccomodationSP_Select]"
        Me.SqlSelectCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlSelectCommand1.Connection = Me.Connection
        Me.SqlSelectCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, 0, 0, "", System.Data.DataRowVersion.Current, Nothing))
        '
        'SqlUpdateCommand1
        '
        Me.SqlUpdateCommand1.CommandText = "[istAccomodationSP_Update]"
        Me.SqlUpdateCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlUpdateCommand1.Connection = Me.Connection
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, 0, 0, "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@accom_SysActive", System.Data.SqlDbType.Bit, 1, "accom_SysActive"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@accom_Name", System.Data.SqlDbType.NVarChar, 100, "accom_Name"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@accom_accomcat_UniId", System.Data.SqlDbType.Int, 4, "accom_accomcat_UniId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@accom_accomtype_UniId", System.Data.SqlDbType.Int, 4, "accom_accomtype_UniId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@accom_city_UniId", System.Data.SqlDbType.Int, 4, "accom_city_UniId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@accom_client_TechId", System.Data.SqlDbType.Int, 4, "accom_client_TechId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@accom_Code", System.Data.SqlDbType.NVarChar, 10, "accom_Code"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@accom_Comment", System.Data.SqlDbType.NVarChar, 1000, "accom_Comment"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_accom_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, 0, 0, "accom_UniId", System.Data.DataRowVersion.Original, Nothing))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@accom_UniId", System.Data.SqlDbType.Int, 4, "accom_UniId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@accom_Address", System.Data.SqlDbType.NVarChar, 150, "accom_Address"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@accom_Phone", System.Data.SqlDbType.NVarChar, 50, "accom_Phone"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@accom_PostCode", System.Data.SqlDbType.NVarChar, 10, "accom_PostCode"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@accom_DayGuarantee", System.Data.SqlDbType.Int, 4, "accom_DayGuarantee"))
        '
        'GroupBox1
        '
        Me.GroupBox1.AccessibleDescription = resources.GetString("GroupBox1.AccessibleDescription")
        Me.GroupBox1.AccessibleName = resources.GetString("GroupBox1.AccessibleName")
        Me.GroupBox1.Anchor = CType(resources.GetObject("GroupBox1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.BackgroundImage = CType(resources.GetObject("GroupBox1.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox1.Controls.Add(Me.c_accom_Name)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.c_accom_Code)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.c_client_Name)
        Me.GroupBox1.Controls.Add(Me.PartnerBTN)
        Me.GroupBox1.Controls.Add(Me.ContBTN)
        Me.GroupBox1.Dock = CType(resources.GetObject("GroupBox1.Dock"), System.Windows.Forms.DockStyle)
        Me.GroupBox1.Enabled = CType(resources.GetObject("GroupBox1.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.GroupBox1, resources.GetString("GroupBox1.Error"))
        Me.GroupBox1.Font = CType(resources.GetObject("GroupBox1.Font"), System.Drawing.Font)
        Me.ErrorProvider.SetIconAlignment(Me.GroupBox1, CType(resources.GetObject("GroupBox1.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.GroupBox1, CType(resources.GetObject("GroupBox1.IconPadding"), Integer))
        Me.GroupBox1.ImeMode = CType(resources.GetObject("GroupBox1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GroupBox1.Location = CType(resources.GetObject("GroupBox1.Location"), System.Drawing.Point)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.RightToLeft = CType(resources.GetObject("GroupBox1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GroupBox1.Size = CType(resources.GetObject("GroupBox1.Size"), System.Drawing.Size)
        Me.GroupBox1.TabIndex = CType(resources.GetObject("GroupBox1.TabIndex"), Integer)
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Tag = "CONTAINER"
        Me.GroupBox1.Text = resources.GetString("GroupBox1.Text")
        Me.GroupBox1.Visible = CType(resources.GetObject("GroupBox1.Visible"), Boolean)
        '
        'AccomTV
        '
        Me.AccomTV.AccessibleDescription = resources.GetString("AccomTV.AccessibleDescription")
        Me.AccomTV.AccessibleName = resources.GetString("AccomTV.AccessibleName")
        Me.AccomTV.Anchor = CType(resources.GetObject("AccomTV.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.AccomTV.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(225, Byte))
        Me.AccomTV.BackgroundImage = CType(resources.GetObject("AccomTV.BackgroundImage"), System.Drawing.Image)
        Me.AccomTV.Dock = CType(resources.GetObject("AccomTV.Dock"), System.Windows.Forms.DockStyle)
        Me.AccomTV.Enabled = CType(resources.GetObject("AccomTV.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.AccomTV, resources.GetString("AccomTV.Error"))
        Me.AccomTV.Font = CType(resources.GetObject("AccomTV.Font"), System.Drawing.Font)
        Me.AccomTV.HideSelection = False
        Me.ErrorProvider.SetIconAlignment(Me.AccomTV, CType(resources.GetObject("AccomTV.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.AccomTV, CType(resources.GetObject("AccomTV.IconPadding"), Integer))
        Me.AccomTV.ImageIndex = CType(resources.GetObject("AccomTV.ImageIndex"), Integer)
        Me.AccomTV.ImeMode = CType(resources.GetObject("AccomTV.ImeMode"), System.Windows.Forms.ImeMode)
        Me.AccomTV.Indent = CType(resources.GetObject("AccomTV.Indent"), Integer)
        Me.AccomTV.ItemHeight = CType(resources.GetObject("AccomTV.ItemHeight"), Integer)
        Me.AccomTV.Location = CType(resources.GetObject("AccomTV.Location"), System.Drawing.Point)
        Me.AccomTV.Name = "AccomTV"
        Me.AccomTV.RightToLeft = CType(resources.GetObject("AccomTV.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.AccomTV.SelectedImageIndex = CType(resources.GetObject("AccomTV.SelectedImageIndex"), Integer)
        Me.AccomTV.Size = CType(resources.GetObject("AccomTV.Size"), System.Drawing.Size)
        Me.AccomTV.TabIndex = CType(resources.GetObject("AccomTV.TabIndex"), Integer)
        Me.AccomTV.Tag = "CONTROL"
        Me.AccomTV.Text = resources.GetString("AccomTV.Text")
        Me.AccomTV.Visible = CType(resources.GetObject("AccomTV.Visible"), Boolean)
        '
        'AccomPictureDA
        '
        Me.AccomPictureDA.DeleteCommand = Me.SqlDeleteCommand4
        Me.AccomPictureDA.InsertCommand = Me.SqlInsertCommand4
        Me.AccomPictureDA.SelectCommand = Me.SqlSelectCommand4
        Me.AccomPictureDA.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "istAccomodationPicture", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("accompic_UniId", "accompic_UniId"), New System.Data.Common.DataColumnMapping("accompic_Url", "accompic_Url")})})
        Me.AccomPictureDA.UpdateCommand = Me.SqlUpdateCommand4
        '
        'SqlDeleteCommand4
        '
        Me.SqlDeleteCommand4.CommandText = "[istAccomodationPictureSP_Delete]"
        Me.SqlDeleteCommand4.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlDeleteCommand4.Connection = Me.Connection
        Me.SqlDeleteCommand4.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, 0, 0, "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlDeleteCommand4.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_accompic_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, 0, 0, "accompic_UniId", System.Data.DataRowVersion.Original, Nothing))
        '
        'SqlInsertCommand4
        '
        Me.SqlInsertCommand4.CommandText = "[istAccomodationPictureSP_Insert]"
        Me.SqlInsertCommand4.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlInsertCommand4.Connection = Me.Connection
        Me.SqlInsertCommand4.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, 0, 0, "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlInsertCommand4.Parameters.Add(New System.Data.SqlClient.SqlParameter("@accompic_Url", System.Data.SqlDbType.NVarChar, 1000, "accompic_Url"))
        Me.SqlInsertCommand4.Parameters.Add(New System.Data.SqlClient.SqlParameter("@accompic_accom_UniId", System.Data.SqlDbType.Int, 4, "accompic_accom_UniId"))
        '
        'SqlSelectCommand4
        '
        Me.SqlSelectCommand4.CommandText = "[istAccomodationPictureSP_Select]"
        Me.SqlSelectCommand4.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlSelectCommand4.Connection = Me.Connection
        Me.SqlSelectCommand4.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, 0, 0, "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlSelectCommand4.Parameters.Add(New System.Data.SqlClient.SqlParameter("@accompic_accom_UniId", System.Data.SqlDbType.Int, 4, "accompic_accom_UniId"))
        '
        'SqlUpdateCommand4
        '
        Me.SqlUpdateCommand4.CommandText = "[istAccomodationPictureSP_Update]"
        Me.SqlUpdateCommand4.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlUpdateCommand4.Connection = Me.Connection
        Me.SqlUpdateCommand4.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, 0, 0, "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlUpdateCommand4.Parameters.Add(New System.Data.SqlClient.SqlParameter("@accompic_Url", System.Data.SqlDbType.NVarChar, 1000, "accompic_Url"))
        Me.SqlUpdateCommand4.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_accompic_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, 0, 0, "accompic_UniId", System.Data.DataRowVersion.Original, Nothing))
        Me.SqlUpdateCommand4.Parameters.Add(New System.Data.SqlClient.SqlParameter("@accompic_UniId", System.Data.SqlDbType.Int, 4, "accompic_UniId"))
        Me.SqlUpdateCommand4.Parameters.Add(New System.Data.SqlClient.SqlParameter("@accompic_accom_UniId", System.Data.SqlDbType.Int, 4, "accompic_accom_UniId"))
        '
        'daldelorAccomodation
        '
        Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetString("$this.AccessibleName")
        Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.Controls.Add(Me.AccomTV)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
        Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
        Me.Name = "daldelorAccomodation"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.Controls.SetChildIndex(Me.TabControl1, 0)
        Me.Controls.SetChildIndex(Me.AccomTV, 0)
        CType(Me.ParentView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.BaseData_TabPage.ResumeLayout(False)
        CType(Me.accom_DayGuarantee, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AccomodationDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CityView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RegionView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CountryView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.AccomRoomType_TabPage.ResumeLayout(False)
        CType(Me.RoomTypeView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AccomRoomTypeGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.n_accroomtype_ExtraBed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.n_accroomtype_Bed, System.ComponentModel.ISupportInitialize).EndInit()
        Me.AccomAttribute_TabPage.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        CType(Me.AccomPictureView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AttributeView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._CommandHolder, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region
End Class
