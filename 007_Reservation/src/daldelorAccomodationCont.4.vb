Imports CaltaVik.Lib

Partial Public Class daldelorAccomodationCont
    Inherits CaltaVik.DataForm

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart7()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(daldelorAccomodationCont))
        '
        'accomcont_Deleted
        '
        Me.accomcont_Deleted.RightToLeft = CType(resources.GetObject("accomcont_Deleted.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.accomcont_Deleted.ShowFocusRectangle = CType(resources.GetObject("accomcont_Deleted.ShowFocusRectangle"), Boolean)
        Me.accomcont_Deleted.Size = CType(resources.GetObject("accomcont_Deleted.Size"), System.Drawing.Size)
        Me.accomcont_Deleted.TabIndex = CType(resources.GetObject("accomcont_Deleted.TabIndex"), Integer)
        Me.accomcont_Deleted.Tag = resources.GetString("accomcont_Deleted.Tag")
        Me.accomcont_Deleted.TextAlign = CType(resources.GetObject("accomcont_Deleted.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ToolTip1.SetToolTip(Me.accomcont_Deleted, resources.GetString("accomcont_Deleted.ToolTip"))
        Me.accomcont_Deleted.TrimEnd = CType(resources.GetObject("accomcont_Deleted.TrimEnd"), Boolean)
        Me.accomcont_Deleted.TrimStart = CType(resources.GetObject("accomcont_Deleted.TrimStart"), Boolean)
        Me.accomcont_Deleted.UserCultureOverride = CType(resources.GetObject("accomcont_Deleted.UserCultureOverride"), Boolean)
        Me.accomcont_Deleted.Value = resources.GetObject("accomcont_Deleted.Value")
        Me.accomcont_Deleted.VerticalAlign = CType(resources.GetObject("accomcont_Deleted.VerticalAlign"), C1.Win.C1Input.VerticalAlignEnum)
        Me.accomcont_Deleted.Visible = CType(resources.GetObject("accomcont_Deleted.Visible"), Boolean)
        Me.accomcont_Deleted.VisibleButtons = CType(resources.GetObject("accomcont_Deleted.VisibleButtons"), C1.Win.C1Input.DropDownControlButtonFlags)
        '
        'Label4
        '
        Me.Label4.AccessibleDescription = resources.GetString("Label4.AccessibleDescription")
        Me.Label4.AccessibleName = resources.GetString("Label4.AccessibleName")
        Me.Label4.Anchor = CType(resources.GetObject("Label4.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = CType(resources.GetObject("Label4.AutoSize"), Boolean)
        Me.Label4.Dock = CType(resources.GetObject("Label4.Dock"), System.Windows.Forms.DockStyle)
        Me.Label4.Enabled = CType(resources.GetObject("Label4.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.Label4, resources.GetString("Label4.Error"))
        Me.Label4.Font = CType(resources.GetObject("Label4.Font"), System.Drawing.Font)
        Me.ErrorProvider.SetIconAlignment(Me.Label4, CType(resources.GetObject("Label4.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.Label4, CType(resources.GetObject("Label4.IconPadding"), Integer))
        Me.Label4.Image = CType(resources.GetObject("Label4.Image"), System.Drawing.Image)
        Me.Label4.ImageAlign = CType(resources.GetObject("Label4.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label4.ImageIndex = CType(resources.GetObject("Label4.ImageIndex"), Integer)
        Me.Label4.ImeMode = CType(resources.GetObject("Label4.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label4.Location = CType(resources.GetObject("Label4.Location"), System.Drawing.Point)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = CType(resources.GetObject("Label4.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label4.Size = CType(resources.GetObject("Label4.Size"), System.Drawing.Size)
        Me.Label4.TabIndex = CType(resources.GetObject("Label4.TabIndex"), Integer)
        Me.Label4.Text = resources.GetString("Label4.Text")
        Me.Label4.TextAlign = CType(resources.GetObject("Label4.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.Label4, resources.GetString("Label4.ToolTip"))
        Me.Label4.Visible = CType(resources.GetObject("Label4.Visible"), Boolean)
        '
        'accomcont_IsCont
        '
        Me.accomcont_IsCont.AccessibleDescription = resources.GetString("accomcont_IsCont.AccessibleDescription")
        Me.accomcont_IsCont.AccessibleName = resources.GetString("accomcont_IsCont.AccessibleName")
        Me.accomcont_IsCont.Anchor = CType(resources.GetObject("accomcont_IsCont.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.accomcont_IsCont.Appearance = CType(resources.GetObject("accomcont_IsCont.Appearance"), System.Windows.Forms.Appearance)
        Me.accomcont_IsCont.BackgroundImage = CType(resources.GetObject("accomcont_IsCont.BackgroundImage"), System.Drawing.Image)
        Me.accomcont_IsCont.CheckAlign = CType(resources.GetObject("accomcont_IsCont.CheckAlign"), System.Drawing.ContentAlignment)
        Me.accomcont_IsCont.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "accomcont_IsCont"))
        Me.accomcont_IsCont.Dock = CType(resources.GetObject("accomcont_IsCont.Dock"), System.Windows.Forms.DockStyle)
        Me.accomcont_IsCont.Enabled = CType(resources.GetObject("accomcont_IsCont.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.accomcont_IsCont, resources.GetString("accomcont_IsCont.Error"))
        Me.accomcont_IsCont.FlatStyle = CType(resources.GetObject("accomcont_IsCont.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.accomcont_IsCont.Font = CType(resources.GetObject("accomcont_IsCont.Font"), System.Drawing.Font)
        Me.ErrorProvider.SetIconAlignment(Me.accomcont_IsCont, CType(resources.GetObject("accomcont_IsCont.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.accomcont_IsCont, CType(resources.GetObject("accomcont_IsCont.IconPadding"), Integer))
        Me.accomcont_IsCont.Image = CType(resources.GetObject("accomcont_IsCont.Image"), System.Drawing.Image)
        Me.accomcont_IsCont.ImageAlign = CType(resources.GetObject("accomcont_IsCont.ImageAlign"), System.Drawing.ContentAlignment)
        Me.accomcont_IsCont.ImageIndex = CType(resources.GetObject("accomcont_IsCont.ImageIndex"), Integer)
        Me.accomcont_IsCont.ImeMode = CType(resources.GetObject("accomcont_IsCont.ImeMode"), System.Windows.Forms.ImeMode)
        Me.accomcont_IsCont.Location = CType(resources.GetObject("accomcont_IsCont.Location"), System.Drawing.Point)
        Me.accomcont_IsCont.Name = "accomcont_IsCont"
        Me.accomcont_IsCont.RightToLeft = CType(resources.GetObject("accomcont_IsCont.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.accomcont_IsCont.Size = CType(resources.GetObject("accomcont_IsCont.Size"), System.Drawing.Size)
        Me.accomcont_IsCont.TabIndex = CType(resources.GetObject("accomcont_IsCont.TabIndex"), Integer)
        Me.accomcont_IsCont.Tag = "INPUT"
        Me.accomcont_IsCont.Text = resources.GetString("accomcont_IsCont.Text")
        Me.accomcont_IsCont.TextAlign = CType(resources.GetObject("accomcont_IsCont.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.accomcont_IsCont, resources.GetString("accomcont_IsCont.ToolTip"))
        Me.accomcont_IsCont.Visible = CType(resources.GetObject("accomcont_IsCont.Visible"), Boolean)
        '
        'accomcont_IsRequest
        '
        Me.accomcont_IsRequest.AccessibleDescription = resources.GetString("accomcont_IsRequest.AccessibleDescription")
        Me.accomcont_IsRequest.AccessibleName = resources.GetString("accomcont_IsRequest.AccessibleName")
        Me.accomcont_IsRequest.Anchor = CType(resources.GetObject("accomcont_IsRequest.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.accomcont_IsRequest.Appearance = CType(resources.GetObject("accomcont_IsRequest.Appearance"), System.Windows.Forms.Appearance)
        Me.accomcont_IsRequest.BackgroundImage = CType(resources.GetObject("accomcont_IsRequest.BackgroundImage"), System.Drawing.Image)
        Me.accomcont_IsRequest.CheckAlign = CType(resources.GetObject("accomcont_IsRequest.CheckAlign"), System.Drawing.ContentAlignment)
        Me.accomcont_IsRequest.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "accomcont_IsRequest"))
        Me.accomcont_IsRequest.Dock = CType(resources.GetObject("accomcont_IsRequest.Dock"), System.Windows.Forms.DockStyle)
        Me.accomcont_IsRequest.Enabled = CType(resources.GetObject("accomcont_IsRequest.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.accomcont_IsRequest, resources.GetString("accomcont_IsRequest.Error"))
        Me.accomcont_IsRequest.FlatStyle = CType(resources.GetObject("accomcont_IsRequest.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.accomcont_IsRequest.Font = CType(resources.GetObject("accomcont_IsRequest.Font"), System.Drawing.Font)
        Me.ErrorProvider.SetIconAlignment(Me.accomcont_IsRequest, CType(resources.GetObject("accomcont_IsRequest.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.accomcont_IsRequest, CType(resources.GetObject("accomcont_IsRequest.IconPadding"), Integer))
        Me.accomcont_IsRequest.Image = CType(resources.GetObject("accomcont_IsRequest.Image"), System.Drawing.Image)
        Me.accomcont_IsRequest.ImageAlign = CType(resources.GetObject("accomcont_IsRequest.ImageAlign"), System.Drawing.ContentAlignment)
        Me.accomcont_IsRequest.ImageIndex = CType(resources.GetObject("accomcont_IsRequest.ImageIndex"), Integer)
        Me.accomcont_IsRequest.ImeMode = CType(resources.GetObject("accomcont_IsRequest.ImeMode"), System.Windows.Forms.ImeMode)
        Me.accomcont_IsRequest.Location = CType(resources.GetObject("accomcont_IsRequest.Location"), System.Drawing.Point)
        Me.accomcont_IsRequest.Name = "accomcont_IsRequest"
        Me.accomcont_IsRequest.RightToLeft = CType(resources.GetObject("accomcont_IsRequest.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.accomcont_IsRequest.Size = CType(resources.GetObject("accomcont_IsRequest.Size"), System.Drawing.Size)
        Me.accomcont_IsRequest.TabIndex = CType(resources.GetObject("accomcont_IsRequest.TabIndex"), Integer)
        Me.accomcont_IsRequest.Tag = ""
        Me.accomcont_IsRequest.Text = resources.GetString("accomcont_IsRequest.Text")
        Me.accomcont_IsRequest.TextAlign = CType(resources.GetObject("accomcont_IsRequest.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.accomcont_IsRequest, resources.GetString("accomcont_IsRequest.ToolTip"))
        Me.accomcont_IsRequest.Visible = CType(resources.GetObject("accomcont_IsRequest.Visible"), Boolean)
        '
        'GroupBox5
        '
        Me.GroupBox5.AccessibleDescription = resources.GetString("GroupBox5.AccessibleDescription")
        Me.GroupBox5.AccessibleName = resources.GetString("GroupBox5.AccessibleName")
        Me.GroupBox5.Anchor = CType(resources.GetObject("GroupBox5.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox5.BackgroundImage = CType(resources.GetObject("GroupBox5.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox5.Controls.Add(Me.accomcont_Date)
        Me.GroupBox5.Controls.Add(Me.Label2)
        Me.GroupBox5.Controls.Add(Me.accomcont_Guarantee)
        Me.GroupBox5.Controls.Add(Me.accomcont_DateGuarantee)
        Me.GroupBox5.Controls.Add(Me.Label5)
        Me.GroupBox5.Dock = CType(resources.GetObject("GroupBox5.Dock"), System.Windows.Forms.DockStyle)
        Me.GroupBox5.Enabled = CType(resources.GetObject("GroupBox5.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.GroupBox5, resources.GetString("GroupBox5.Error"))
        Me.GroupBox5.Font = CType(resources.GetObject("GroupBox5.Font"), System.Drawing.Font)
        Me.ErrorProvider.SetIconAlignment(Me.GroupBox5, CType(resources.GetObject("GroupBox5.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.GroupBox5, CType(resources.GetObject("GroupBox5.IconPadding"), Integer))
        Me.GroupBox5.ImeMode = CType(resources.GetObject("GroupBox5.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GroupBox5.Location = CType(resources.GetObject("GroupBox5.Location"), System.Drawing.Point)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.RightToLeft = CType(resources.GetObject("GroupBox5.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GroupBox5.Size = CType(resources.GetObject("GroupBox5.Size"), System.Drawing.Size)
        Me.GroupBox5.TabIndex = CType(resources.GetObject("GroupBox5.TabIndex"), Integer)
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Tag = "CONTAINER"
        Me.GroupBox5.Text = resources.GetString("GroupBox5.Text")
        Me.ToolTip1.SetToolTip(Me.GroupBox5, resources.GetString("GroupBox5.ToolTip"))
        Me.GroupBox5.Visible = CType(resources.GetObject("GroupBox5.Visible"), Boolean)
        '
        'AccomodationContDA
        '
        Me.AccomodationContDA.DeleteCommand = Me.SqlDeleteCommand1
        Me.AccomodationContDA.InsertCommand = Me.SqlInsertCommand1
        Me.AccomodationContDA.SelectCommand = Me.SqlSelectCommand1
        Me.AccomodationContDA.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "istAccomodationCont", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("accomcont_UniId", "accomcont_UniId"), New System.Data.Common.DataColumnMapping("accomcont_SysActive", "accomcont_SysActive"), New System.Data.Common.DataColumnMapping("accomcont_AccomRoomType_UniId", "accomcont_AccomRoomType_UniId"), New System.Data.Common.DataColumnMapping("accomcont_Amount", "accomcont_Amount"), New System.Data.Common.DataColumnMapping("accomcont_Booked", "accomcont_Booked"), New System.Data.Common.DataColumnMapping("accomcont_Guarantee", "accomcont_Guarantee"), New System.Data.Common.DataColumnMapping("accomcont_Active", "accomcont_Active"), New System.Data.Common.DataColumnMapping("accomcont_Date", "accomcont_Date"), New System.Data.Common.DataColumnMapping("accomcont_DateGuarantee", "accomcont_DateGuarantee"), New System.Data.Common.DataColumnMapping("accomcont_Request", "accomcont_Request"), New System.Data.Common.DataColumnMapping("accomcont_Requested", "accomcont_Requested"), New System.Data.Common.DataColumnMapping("accomcont_Deleted", "accomcont_Deleted"), New System.Data.Common.DataColumnMapping("accomcont_GaveBack", "accomcont_GaveBack"), New System.Data.Common.DataColumnMapping("accomcont_IsCont", "accomcont_IsCont"), New System.Data.Common.DataColumnMapping("accomcont_IsRequest", "accomcont_IsRequest"), New System.Data.Common.DataColumnMapping("accomcont_ts", "accomcont_ts"), New System.Data.Common.DataColumnMapping("accomcont_B2B", "accomcont_B2B"), New System.Data.Common.DataColumnMapping("accomcont_B2C", "accomcont_B2C"), New System.Data.Common.DataColumnMapping("accomcont_Free", "accomcont_Free")})})
        Me.AccomodationContDA.UpdateCommand = Me.SqlUpdateCommand1
        '
        'ContBTN
        '
        Me.ContBTN.AccessibleDescription = resources.GetString("ContBTN.AccessibleDescription")
        Me.ContBTN.AccessibleName = resources.GetString("ContBTN.AccessibleName")
        Me.ContBTN.Anchor = CType(resources.GetObject("ContBTN.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ContBTN.Appearance = CType(resources.GetObject("ContBTN.Appearance"), System.Windows.Forms.Appearance)
        Me.ContBTN.BackgroundImage = CType(resources.GetObject("ContBTN.BackgroundImage"), System.Drawing.Image)
        Me.ContBTN.CheckAlign = CType(resources.GetObject("ContBTN.CheckAlign"), System.Drawing.ContentAlignment)
        Me.ContBTN.Checked = True
        Me.ContBTN.Dock = CType(resources.GetObject("ContBTN.Dock"), System.Windows.Forms.DockStyle)
        Me.ContBTN.Enabled = CType(resources.GetObject("ContBTN.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.ContBTN, resources.GetString("ContBTN.Error"))
        Me.ContBTN.FlatStyle = CType(resources.GetObject("ContBTN.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.ContBTN.Font = CType(resources.GetObject("ContBTN.Font"), System.Drawing.Font)
        Me.ErrorProvider.SetIconAlignment(Me.ContBTN, CType(resources.GetObject("ContBTN.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.ContBTN, CType(resources.GetObject("ContBTN.IconPadding"), Integer))
        Me.ContBTN.Image = CType(resources.GetObject("ContBTN.Image"), System.Drawing.Image)
        Me.ContBTN.ImageAlign = CType(resources.GetObject("ContBTN.ImageAlign"), System.Drawing.ContentAlignment)
        Me.ContBTN.ImageIndex = CType(resources.GetObject("ContBTN.ImageIndex"), Integer)
        Me.ContBTN.ImageList = Me.ImageList
        Me.ContBTN.ImeMode = CType(resources.GetObject("ContBTN.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ContBTN.Location = CType(resources.GetObject("ContBTN.Location"), System.Drawing.Point)
        Me.ContBTN.Name = "ContBTN"
        Me.ContBTN.RightToLeft = CType(resources.GetObject("ContBTN.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ContBTN.Size = CType(resources.GetObject("ContBTN.Size"), System.Drawing.Size)
        Me.ContBTN.TabIndex = CType(resources.GetObject("ContBTN.TabIndex"), Integer)
        Me.ContBTN.TabStop = True
        Me.ContBTN.Tag = "CONTROL"
        Me.ContBTN.Text = resources.GetString("ContBTN.Text")
        Me.ContBTN.TextAlign = CType(resources.GetObject("ContBTN.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.ContBTN, resources.GetString("ContBTN.ToolTip"))
        Me.ContBTN.Visible = CType(resources.GetObject("ContBTN.Visible"), Boolean)
        '
        'RequestBTN
        '
        Me.RequestBTN.AccessibleDescription = resources.GetString("RequestBTN.AccessibleDescription")
        Me.RequestBTN.AccessibleName = resources.GetString("RequestBTN.AccessibleName")
        Me.RequestBTN.Anchor = CType(resources.GetObject("RequestBTN.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RequestBTN.Appearance = CType(resources.GetObject("RequestBTN.Appearance"), System.Windows.Forms.Appearance)
        Me.RequestBTN.BackgroundImage = CType(resources.GetObject("RequestBTN.BackgroundImage"), System.Drawing.Image)
        Me.RequestBTN.CheckAlign = CType(resources.GetObject("RequestBTN.CheckAlign"), System.Drawing.ContentAlignment)
        Me.RequestBTN.Dock = CType(resources.GetObject("RequestBTN.Dock"), System.Windows.Forms.DockStyle)
        Me.RequestBTN.Enabled = CType(resources.GetObject("RequestBTN.Enabled"), Boolean)
        Me.ErrorProvider.SetError(Me.RequestBTN, resources.GetString("RequestBTN.Error"))
        Me.RequestBTN.FlatStyle = CType(resources.GetObject("RequestBTN.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.RequestBTN.Font = CType(resources.GetObject("RequestBTN.Font"), System.Drawing.Font)
        Me.ErrorProvider.SetIconAlignment(Me.RequestBTN, CType(resources.GetObject("RequestBTN.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
        Me.ErrorProvider.SetIconPadding(Me.RequestBTN, CType(resources.GetObject("RequestBTN.IconPadding"), Integer))
        Me.RequestBTN.Image = CType(resources.GetObject("RequestBTN.Image"), System.Drawing.Image)
        Me.RequestBTN.ImageAlign = CType(resources.GetObject("RequestBTN.ImageAlign"), System.Drawing.ContentAlignment)
        Me.RequestBTN.ImageIndex = CType(resources.GetObject("RequestBTN.ImageIndex"), Integer)
        Me.RequestBTN.ImageList = Me.ImageList
        Me.RequestBTN.ImeMode = CType(resources.GetObject("RequestBTN.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RequestBTN.Location = CType(resources.GetObject("RequestBTN.Location"), System.Drawing.Point)
        Me.RequestBTN.Name = "RequestBTN"
        Me.RequestBTN.RightToLeft = CType(resources.GetObject("RequestBTN.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RequestBTN.Size = CType(resources.GetObject("RequestBTN.Size"), System.Drawing.Size)
        Me.RequestBTN.TabIndex = CType(resources.GetObject("RequestBTN.TabIndex"), Integer)
        Me.RequestBTN.Tag = "CONTROL"
        Me.RequestBTN.Text = resources.GetString("RequestBTN.Text")
        Me.RequestBTN.TextAlign = CType(resources.GetObject("RequestBTN.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.RequestBTN, resources.GetString("RequestBTN.ToolTip"))
        Me.RequestBTN.Visible = CType(resources.GetObject("RequestBTN.Visible"), Boolean)
        '
        'SqlSelectCommand1
        '
        Me.SqlSelectCommand1.CommandText = "[istAccomodationContSP_Select]"
        Me.SqlSelectCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlSelectCommand1.Connection = Me.Connection
        Me.SqlSelectCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlSelectCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@accomroomtype_accom_UniId", System.Data.SqlDbType.Int, 4))
        Me.SqlSelectCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@DateFilterType", System.Data.SqlDbType.Int, 4))
        Me.SqlSelectCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@DateFrom", System.Data.SqlDbType.DateTime, 4))
        Me.SqlSelectCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@DateTo", System.Data.SqlDbType.DateTime, 4))
        '
        'SqlInsertCommand1
        '
        Me.SqlInsertCommand1.CommandText = "[istAccomodationContSP_Insert]"
        Me.SqlInsertCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlInsertCommand1.Connection = Me.Connection
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@accomcont_SysActive", System.Data.SqlDbType.Bit, 1, "accomcont_SysActive"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@accomcont_AccomRoomType_UniId", System.Data.SqlDbType.Int, 4, "accomcont_AccomRoomType_UniId"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@accomcont_Amount", System.Data.SqlDbType.Int, 4, "accomcont_Amount"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@accomcont_Booked", System.Data.SqlDbType.Int, 4, "accomcont_Booked"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@accomcont_Guarantee", System.Data.SqlDbType.Bit, 1, "accomcont_Guarantee"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@accomcont_Date", System.Data.SqlDbType.DateTime, 4, "accomcont_Date"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@accomcont_DateGuarantee", System.Data.SqlDbType.DateTime, 4, "accomcont_DateGuarantee"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@accomcont_Active", System.Data.SqlDbType.Bit, 1, "accomcont_Active"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@accomcont_Request", System.Data.SqlDbType.Int, 4, "accomcont_Request"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@accomcont_Requested", System.Data.SqlDbType.Int, 4, "accomcont_Requested"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@accomcont_Deleted", System.Data.SqlDbType.Int, 4, "accomcont_Deleted"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@accomcont_GaveBack", System.Data.SqlDbType.Int, 4, "accomcont_GaveBack"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@accomcont_IsRequest", System.Data.SqlDbType.Bit, 1, "accomcont_IsRequest"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@accomcont_IsCont", System.Data.SqlDbType.Bit, 1, "accomcont_IsCont"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@accomcont_B2B", System.Data.SqlDbType.Int, 4, "accomcont_B2B"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@accomcont_B2C", System.Data.SqlDbType.Int, 4, "accomcont_B2C"))
        '
        'SqlUpdateCommand1
        '
        Me.SqlUpdateCommand1.CommandText = "[istAccomodationContSP_Update]"
        Me.SqlUpdateCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlUpdateCommand1.Connection = Me.Connection
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@accomcont_SysActive", System.Data.SqlDbType.Bit, 1, "accomcont_SysActive"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@accomcont_AccomRoomType_UniId", System.Data.SqlDbType.Int, 4, "accomcont_AccomRoomType_UniId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@accomcont_Amount", System.Data.SqlDbType.Int, 4, "accomcont_Amount"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@accomcont_Booked", System.Data.SqlDbType.Int, 4, "accomcont_Booked"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@accomcont_Guarantee", System.Data.SqlDbType.Bit, 1, "accomcont_Guarantee"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@accomcont_Date", System.Data.SqlDbType.DateTime, 4, "accomcont_Date"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@accomcont_DateGuarantee", System.Data.SqlDbType.DateTime, 4, "accomcont_DateGuarantee"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_accomcont_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "accomcont_UniId", System.Data.DataRowVersion.Original, Nothing))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@accomcont_UniId", System.Data.SqlDbType.Int, 4, "accomcont_UniId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@accomcont_Active", System.Data.SqlDbType.Bit, 1, "accomcont_Active"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@accomcont_Request", System.Data.SqlDbType.Int, 4, "accomcont_Request"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@accomcont_Requested", System.Data.SqlDbType.Int, 4, "accomcont_Requested"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@accomcont_Deleted", System.Data.SqlDbType.Int, 4, "accomcont_Deleted"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@accomcont_GaveBack", System.Data.SqlDbType.Int, 4, "accomcont_GaveBack"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@accomcont_IsRequest", System.Data.SqlDbType.Bit, 1, "accomcont_IsRequest"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@accomcont_IsCont", System.Data.SqlDbType.Bit, 1, "accomcont_IsCont"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@accomcont_B2B", System.Data.SqlDbType.Int, 4, "accomcont_B2B"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@accomcont_B2C", System.Data.SqlDbType.Int, 4, "accomcont_B2C"))
        '
        'SqlDeleteCommand1
        '
        Me.SqlDeleteCommand1.CommandText = "[istAccomodationContSP_Delete]"
        Me.SqlDeleteCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlDeleteCommand1.Connection = Me.Connection
        Me.SqlDeleteCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlDeleteCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_accomcont_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "accomcont_UniId", System.Data.DataRowVersion.Original, Nothing))
        '
        'daldelorAccomodationCont
        '
        Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetString("$this.AccessibleName")
        Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.Controls.Add(Me.RequestBTN)
        Me.Controls.Add(Me.ContBTN)
        Me.Controls.Add(Me.accomcont_Active)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.accomcont_IsRequest)
        Me.Controls.Add(Me.accomcont_IsCont)
        Me.Controls.Add(Me.RequestGB)
        Me.Controls.Add(Me.ContGB)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.AccomContGrid)
        Me.Controls.Add(Me.ModDelBTN)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
        Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
        Me.Name = "daldelorAccomodationCont"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.ToolTip1.SetToolTip(Me, resources.GetString("$this.ToolTip"))
        Me.Controls.SetChildIndex(Me.ModDelBTN, 0)
        Me.Controls.SetChildIndex(Me.AccomContGrid, 0)
        Me.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.Controls.SetChildIndex(Me.ContGB, 0)
        Me.Controls.SetChildIndex(Me.RequestGB, 0)
        Me.Controls.SetChildIndex(Me.accomcont_IsCont, 0)
        Me.Controls.SetChildIndex(Me.accomcont_IsRequest, 0)
        Me.Controls.SetChildIndex(Me.GroupBox5, 0)
        Me.Controls.SetChildIndex(Me.accomcont_Active, 0)
        Me.Controls.SetChildIndex(Me.ContBTN, 0)
        Me.Controls.SetChildIndex(Me.RequestBTN, 0)
        CType(Me.ParentView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.accomcont_DateGuarantee, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AccomContGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.accomcont_Date, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.AccomodationContDS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContGB.ResumeLayout(False)
        CType(Me.accomcont_Free, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.accomcont_B2C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.accomcont_B2B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.accomcont_Amount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.accomcont_Booked, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RequestGB.ResumeLayout(False)
        CType(Me.accomcont_Request, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.accomcont_Requested, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.accomcont_GaveBack, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.accomcont_Deleted, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
