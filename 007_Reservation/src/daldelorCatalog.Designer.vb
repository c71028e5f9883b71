<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class daldelorCatalog
    Inherits CaltaVik.DataForm

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents CatalogDS As Reservation.CatalogDS
    Friend WithEvents Label6 As System.Windows.Forms.Label

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents _CommandHolder As C1.Win.C1Command.C1CommandHolder
    Friend WithEvents Insert_MenuItem As C1.Win.C1Command.C1CommandLink
    Friend WithEvents Delete_MenuItem As C1.Win.C1Command.C1CommandLink
    Friend WithEvents Insert_Command As C1.Win.C1Command.C1Command
    Friend WithEvents Delete_Command As C1.Win.C1Command.C1Command
    Friend WithEvents PartnerMenu As C1.Win.C1Command.C1ContextMenu
    Friend WithEvents n_catlog_travcond_UniId As System.Windows.Forms.ComboBox
    Friend WithEvents catalog_Image As System.Windows.Forms.PictureBox
    Friend WithEvents _OpenFileDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents c_catalog_Name As System.Windows.Forms.TextBox
    Friend WithEvents c_catalog_Code As System.Windows.Forms.TextBox
    Friend WithEvents catalog_DateTo As C1.Win.C1Input.C1DateEdit
    Friend WithEvents catalog_DateFrom As C1.Win.C1Input.C1DateEdit
    Friend WithEvents EmptyPicture As System.Windows.Forms.PictureBox
    Friend WithEvents catalog_Active As System.Windows.Forms.CheckBox
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents CatalogDA As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents catalog_B2B As System.Windows.Forms.CheckBox
    Friend WithEvents catalog_B2C As System.Windows.Forms.CheckBox
    Friend WithEvents n_catalog_cattype_UniId As System.Windows.Forms.ComboBox
    Friend WithEvents catalog_Realiable As System.Windows.Forms.CheckBox
    Friend WithEvents SqlSelectCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand1 As System.Data.SqlClient.SqlCommand
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(daldelorCatalog))
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.catalog_DateTo = New C1.Win.C1Input.C1DateEdit
        Me.catalog_DateFrom = New C1.Win.C1Input.C1DateEdit
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.n_catlog_travcond_UniId = New System.Windows.Forms.ComboBox
        Me.CatalogDS = New Reservation.CatalogDS
        Me.Label6 = New System.Windows.Forms.Label
        Me.PartnerMenu = New C1.Win.C1Command.C1ContextMenu
        Me.Insert_MenuItem = New C1.Win.C1Command.C1CommandLink
        Me.Insert_Command = New C1.Win.C1Command.C1Command
        Me.Delete_MenuItem = New C1.Win.C1Command.C1CommandLink
        Me.Delete_Command = New C1.Win.C1Command.C1Command
        Me._CommandHolder = New C1.Win.C1Command.C1CommandHolder
        Me.catalog_Image = New System.Windows.Forms.PictureBox
        Me._OpenFileDialog = New System.Windows.Forms.OpenFileDialog
        Me.c_catalog_Name = New System.Windows.Forms.TextBox
        Me.c_catalog_Code = New System.Windows.Forms.TextBox
        Me.EmptyPicture = New System.Windows.Forms.PictureBox
        Me.catalog_Active = New System.Windows.Forms.CheckBox
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.CatalogDA = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlDeleteCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlInsertCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlSelectCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand1 = New System.Data.SqlClient.SqlCommand
        Me.catalog_B2B = New System.Windows.Forms.CheckBox
        Me.catalog_B2C = New System.Windows.Forms.CheckBox
        Me.n_catalog_cattype_UniId = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.catalog_Realiable = New System.Windows.Forms.CheckBox
        CType(Me.ParentView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.catalog_DateTo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.catalog_DateFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CatalogDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._CommandHolder, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ParentView
        '
        Me.ParentView.Table = Me.CatalogDS.istCatalog
        '
        'ImageList
        '
        Me.ImageList.ImageStream = CType(resources.GetObject("ImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        '
        'Label1
        '
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(216, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 16)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Név:"
        '
        'Label2
        '
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(216, 34)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(72, 16)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Kód:"
        '
        'catalog_DateTo
        '
        Me.catalog_DateTo.BackColor = System.Drawing.SystemColors.Info
        Me.catalog_DateTo.Calendar.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.catalog_DateTo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParentView, "catalog_DateTo"))
        Me.catalog_DateTo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.catalog_DateTo.FormatType = CType(18, C1.Win.C1Input.FormatTypeEnum)
        Me.catalog_DateTo.Location = New System.Drawing.Point(408, 80)
        Me.catalog_DateTo.Name = "catalog_DateTo"
        Me.catalog_DateTo.Size = New System.Drawing.Size(104, 20)
        Me.catalog_DateTo.TabIndex = 4
        Me.catalog_DateTo.Tag = "INPUT"
        Me.catalog_DateTo.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.DropDown
        '
        'catalog_DateFrom
        '
        Me.catalog_DateFrom.BackColor = System.Drawing.SystemColors.Info
        Me.catalog_DateFrom.Calendar.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.catalog_DateFrom.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParentView, "catalog_DateFrom"))
        Me.catalog_DateFrom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.catalog_DateFrom.FormatType = CType(18, C1.Win.C1Input.FormatTypeEnum)
        Me.ErrorProvider.SetIconAlignment(Me.catalog_DateFrom, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.catalog_DateFrom.Location = New System.Drawing.Point(288, 80)
        Me.catalog_DateFrom.Name = "catalog_DateFrom"
        Me.catalog_DateFrom.Size = New System.Drawing.Size(104, 20)
        Me.catalog_DateFrom.TabIndex = 3
        Me.catalog_DateFrom.Tag = "INPUT"
        Me.catalog_DateFrom.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.DropDown
        '
        'Label58
        '
        Me.Label58.Font = New System.Drawing.Font("Symbol", 8.25!)
        Me.Label58.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label58.Location = New System.Drawing.Point(392, 82)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(16, 16)
        Me.Label58.TabIndex = 161
        Me.Label58.Text = "-"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label4
        '
        Me.Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label4.Location = New System.Drawing.Point(216, 80)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(72, 16)
        Me.Label4.TabIndex = 163
        Me.Label4.Text = "Időszak:"
        '
        'Label5
        '
        Me.Label5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label5.Location = New System.Drawing.Point(216, 104)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(72, 16)
        Me.Label5.TabIndex = 165
        Me.Label5.Text = "Feltételek:"
        '
        'n_catlog_travcond_UniId
        '
        Me.n_catlog_travcond_UniId.BackColor = System.Drawing.SystemColors.Info
        Me.n_catlog_travcond_UniId.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ParentView, "catalog_travcond_UniId"))
        Me.n_catlog_travcond_UniId.DataSource = Me.CatalogDS.istTravelCondition
        Me.n_catlog_travcond_UniId.DisplayMember = "travcond_Name"
        Me.n_catlog_travcond_UniId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.n_catlog_travcond_UniId.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ErrorProvider.SetIconAlignment(Me.n_catlog_travcond_UniId, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.n_catlog_travcond_UniId.ItemHeight = 13
        Me.n_catlog_travcond_UniId.Location = New System.Drawing.Point(288, 104)
        Me.n_catlog_travcond_UniId.Name = "n_catlog_travcond_UniId"
        Me.n_catlog_travcond_UniId.Size = New System.Drawing.Size(224, 21)
        Me.n_catlog_travcond_UniId.TabIndex = 5
        Me.n_catlog_travcond_UniId.Tag = "INPUT"
        Me.n_catlog_travcond_UniId.ValueMember = "travcond_UniId"
        '
        'CatalogDS
        '
        Me.CatalogDS.DataSetName = "CatalogDS"
        Me.CatalogDS.Locale = New System.Globalization.CultureInfo("hu-HU")
        '
        'Label6
        '
        Me.Label6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label6.Location = New System.Drawing.Point(216, 176)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(72, 16)
        Me.Label6.TabIndex = 173
        Me.Label6.Text = "Logo:"
        '
        'PartnerMenu
        '
        Me.PartnerMenu.CommandLinks.Add(Me.Insert_MenuItem)
        Me.PartnerMenu.CommandLinks.Add(Me.Delete_MenuItem)
        Me.PartnerMenu.Name = "PartnerMenu"
        '
        'Insert_MenuItem
        '
        Me.Insert_MenuItem.Command = Me.Insert_Command
        Me.Insert_MenuItem.Text = "Beszúrás"
        '
        'Insert_Command
        '
        Me.Insert_Command.ImageIndex = 5
        Me.Insert_Command.Name = "Insert_Command"
        Me.Insert_Command.Text = "Beszúrás"
        '
        'Delete_MenuItem
        '
        Me.Delete_MenuItem.Command = Me.Delete_Command
        Me.Delete_MenuItem.Text = "Törlés"
        '
        'Delete_Command
        '
        Me.Delete_Command.ImageIndex = 6
        Me.Delete_Command.Name = "Delete_Command"
        Me.Delete_Command.Text = "Törlés"
        '
        '_CommandHolder
        '
        Me._CommandHolder.Commands.Add(Me.PartnerMenu)
        Me._CommandHolder.Commands.Add(Me.Insert_Command)
        Me._CommandHolder.Commands.Add(Me.Delete_Command)
        Me._CommandHolder.ImageList = Me.ImageList
        Me._CommandHolder.Owner = Me
        Me._CommandHolder.SmoothImages = False
        '
        'catalog_Image
        '
        Me.catalog_Image.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._CommandHolder.SetC1ContextMenu(Me.catalog_Image, Me.PartnerMenu)
        Me.catalog_Image.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.catalog_Image.Location = New System.Drawing.Point(288, 176)
        Me.catalog_Image.Name = "catalog_Image"
        Me.catalog_Image.Size = New System.Drawing.Size(224, 200)
        Me.catalog_Image.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.catalog_Image.TabIndex = 4
        Me.catalog_Image.TabStop = False
        Me.catalog_Image.Tag = "INPUT"
        '
        'c_catalog_Name
        '
        Me.c_catalog_Name.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.c_catalog_Name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "catalog_Name"))
        Me.c_catalog_Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ErrorProvider.SetIconAlignment(Me.c_catalog_Name, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.c_catalog_Name.Location = New System.Drawing.Point(288, 8)
        Me.c_catalog_Name.MaxLength = 100
        Me.c_catalog_Name.Name = "c_catalog_Name"
        Me.c_catalog_Name.Size = New System.Drawing.Size(224, 20)
        Me.c_catalog_Name.TabIndex = 0
        Me.c_catalog_Name.Tag = "INPUT"
        Me.c_catalog_Name.Text = ""
        '
        'c_catalog_Code
        '
        Me.c_catalog_Code.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.c_catalog_Code.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.c_catalog_Code.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "catalog_Code"))
        Me.c_catalog_Code.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ErrorProvider.SetIconAlignment(Me.c_catalog_Code, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.c_catalog_Code.Location = New System.Drawing.Point(288, 32)
        Me.c_catalog_Code.MaxLength = 5
        Me.c_catalog_Code.Name = "c_catalog_Code"
        Me.c_catalog_Code.Size = New System.Drawing.Size(88, 20)
        Me.c_catalog_Code.TabIndex = 1
        Me.c_catalog_Code.Tag = "INPUT"
        Me.c_catalog_Code.Text = ""
        '
        'EmptyPicture
        '
        Me.EmptyPicture.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EmptyPicture.Image = CType(resources.GetObject("EmptyPicture.Image"), System.Drawing.Image)
        Me.EmptyPicture.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.EmptyPicture.Location = New System.Drawing.Point(288, 176)
        Me.EmptyPicture.Name = "EmptyPicture"
        Me.EmptyPicture.Size = New System.Drawing.Size(28, 32)
        Me.EmptyPicture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.EmptyPicture.TabIndex = 176
        Me.EmptyPicture.TabStop = False
        Me.EmptyPicture.Tag = "INPUT"
        Me.EmptyPicture.Visible = False
        '
        'catalog_Active
        '
        Me.catalog_Active.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "catalog_Active"))
        Me.catalog_Active.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.catalog_Active.Location = New System.Drawing.Point(288, 128)
        Me.catalog_Active.Name = "catalog_Active"
        Me.catalog_Active.TabIndex = 6
        Me.catalog_Active.Tag = "INPUT"
        Me.catalog_Active.Text = "Aktív"
        '
        'ListBox1
        '
        Me.ListBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.ListBox1.DataSource = Me.ParentView
        Me.ListBox1.DisplayMember = "catalog_Name"
        Me.ListBox1.Location = New System.Drawing.Point(8, 8)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(200, 368)
        Me.ListBox1.TabIndex = 178
        Me.ListBox1.Tag = "CONTROL"
        Me.ListBox1.ValueMember = "catalog_UniId"
        '
        'CatalogDA
        '
        Me.CatalogDA.DeleteCommand = Me.SqlDeleteCommand1
        Me.CatalogDA.InsertCommand = Me.SqlInsertCommand1
        Me.CatalogDA.SelectCommand = Me.SqlSelectCommand1
        Me.CatalogDA.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "istCatalog", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("catalog_UniId", "catalog_UniId"), New System.Data.Common.DataColumnMapping("catalog_SysActive", "catalog_SysActive"), New System.Data.Common.DataColumnMapping("catalog_Name", "catalog_Name"), New System.Data.Common.DataColumnMapping("catalog_Image", "catalog_Image"), New System.Data.Common.DataColumnMapping("catalog_Code", "catalog_Code"), New System.Data.Common.DataColumnMapping("catalog_DateFrom", "catalog_DateFrom"), New System.Data.Common.DataColumnMapping("catalog_DateTo", "catalog_DateTo"), New System.Data.Common.DataColumnMapping("catalog_travcond_UniId", "catalog_travcond_UniId"), New System.Data.Common.DataColumnMapping("catalog_Active", "catalog_Active"), New System.Data.Common.DataColumnMapping("catalog_B2B", "catalog_B2B"), New System.Data.Common.DataColumnMapping("catalog_B2C", "catalog_B2C"), New System.Data.Common.DataColumnMapping("catalog_cattype_UniId", "catalog_cattype_UniId"), New System.Data.Common.DataColumnMapping("catalog_Realizable", "catalog_Realizable")})})
        Me.CatalogDA.UpdateCommand = Me.SqlUpdateCommand1
        '
        'SqlDeleteCommand1
        '
        Me.SqlDeleteCommand1.CommandText = "[istCatalogSP_Delete]"
        Me.SqlDeleteCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlDeleteCommand1.Connection = Me.Connection
        Me.SqlDeleteCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlDeleteCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_catalog_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "catalog_UniId", System.Data.DataRowVersion.Original, Nothing))
        '
        'SqlInsertCommand1
        '
        Me.SqlInsertCommand1.CommandText = "[istCatalogSP_Insert]"
        Me.SqlInsertCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlInsertCommand1.Connection = Me.Connection
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@catalog_SysActive", System.Data.SqlDbType.Bit, 1, "catalog_SysActive"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@catalog_Name", System.Data.SqlDbType.NVarChar, 100, "catalog_Name"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@catalog_Image", System.Data.SqlDbType.VarBinary, 2147483647, "catalog_Image"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@catalog_Code", System.Data.SqlDbType.NVarChar, 10, "catalog_Code"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@catalog_DateFrom", System.Data.SqlDbType.DateTime, 8, "catalog_DateFrom"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@catalog_DateTo", System.Data.SqlDbType.DateTime, 8, "catalog_DateTo"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@catalog_travcond_UniId", System.Data.SqlDbType.Int, 4, "catalog_travcond_UniId"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@catalog_Active", System.Data.SqlDbType.Bit, 1, "catalog_Active"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@catalog_B2B", System.Data.SqlDbType.Bit, 1, "catalog_B2B"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@catalog_B2C", System.Data.SqlDbType.Bit, 1, "catalog_B2C"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@catalog_cattype_UniId", System.Data.SqlDbType.Int, 4, "catalog_cattype_UniId"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@catalog_Realizable", System.Data.SqlDbType.Bit, 1, "catalog_Realizable"))
        '
        'SqlSelectCommand1
        '
        Me.SqlSelectCommand1.CommandText = "[istCatalogSP_Select]"
        Me.SqlSelectCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlSelectCommand1.Connection = Me.Connection
        Me.SqlSelectCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        '
        'SqlUpdateCommand1
        '
        Me.SqlUpdateCommand1.CommandText = "[istCatalogSP_Update]"
        Me.SqlUpdateCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlUpdateCommand1.Connection = Me.Connection
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@catalog_SysActive", System.Data.SqlDbType.Bit, 1, "catalog_SysActive"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@catalog_Name", System.Data.SqlDbType.NVarChar, 100, "catalog_Name"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@catalog_Image", System.Data.SqlDbType.VarBinary, 2147483647, "catalog_Image"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@catalog_Code", System.Data.SqlDbType.NVarChar, 10, "catalog_Code"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@catalog_DateFrom", System.Data.SqlDbType.DateTime, 8, "catalog_DateFrom"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@catalog_DateTo", System.Data.SqlDbType.DateTime, 8, "catalog_DateTo"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@catalog_travcond_UniId", System.Data.SqlDbType.Int, 4, "catalog_travcond_UniId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_catalog_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "catalog_UniId", System.Data.DataRowVersion.Original, Nothing))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@catalog_UniId", System.Data.SqlDbType.Int, 4, "catalog_UniId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@catalog_Active", System.Data.SqlDbType.Bit, 1, "catalog_Active"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@catalog_B2B", System.Data.SqlDbType.Bit, 1, "catalog_B2B"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@catalog_B2C", System.Data.SqlDbType.Bit, 1, "catalog_B2C"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@catalog_cattype_UniId", System.Data.SqlDbType.Int, 4, "catalog_cattype_UniId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@catalog_Realizable", System.Data.SqlDbType.Bit, 1, "catalog_Realizable"))
        '
        'catalog_B2B
        '
        Me.catalog_B2B.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "catalog_B2B"))
        Me.catalog_B2B.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.catalog_B2B.Location = New System.Drawing.Point(408, 128)
        Me.catalog_B2B.Name = "catalog_B2B"
        Me.catalog_B2B.Size = New System.Drawing.Size(48, 24)
        Me.catalog_B2B.TabIndex = 8
        Me.catalog_B2B.Tag = "INPUT"
        Me.catalog_B2B.Text = "B2B"
        '
        'catalog_B2C
        '
        Me.catalog_B2C.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "catalog_B2C"))
        Me.catalog_B2C.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.catalog_B2C.Location = New System.Drawing.Point(464, 128)
        Me.catalog_B2C.Name = "catalog_B2C"
        Me.catalog_B2C.Size = New System.Drawing.Size(48, 24)
        Me.catalog_B2C.TabIndex = 9
        Me.catalog_B2C.Tag = "INPUT"
        Me.catalog_B2C.Text = "B2C"
        '
        'n_catalog_cattype_UniId
        '
        Me.n_catalog_cattype_UniId.BackColor = System.Drawing.SystemColors.Info
        Me.n_catalog_cattype_UniId.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ParentView, "catalog_cattype_UniId"))
        Me.n_catalog_cattype_UniId.DataSource = Me.CatalogDS.istCatalogType
        Me.n_catalog_cattype_UniId.DisplayMember = "cattype_Name"
        Me.n_catalog_cattype_UniId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.n_catalog_cattype_UniId.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ErrorProvider.SetIconAlignment(Me.n_catalog_cattype_UniId, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.n_catalog_cattype_UniId.ItemHeight = 13
        Me.n_catalog_cattype_UniId.Location = New System.Drawing.Point(288, 56)
        Me.n_catalog_cattype_UniId.Name = "n_catalog_cattype_UniId"
        Me.n_catalog_cattype_UniId.Size = New System.Drawing.Size(224, 21)
        Me.n_catalog_cattype_UniId.TabIndex = 2
        Me.n_catalog_cattype_UniId.Tag = "INPUT"
        Me.n_catalog_cattype_UniId.ValueMember = "cattype_UniId"
        '
        'Label3
        '
        Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label3.Location = New System.Drawing.Point(216, 56)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(72, 16)
        Me.Label3.TabIndex = 182
        Me.Label3.Text = "Típus:"
        '
        'catalog_Realiable
        '
        Me.catalog_Realiable.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "catalog_Realizable"))
        Me.catalog_Realiable.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.catalog_Realiable.Location = New System.Drawing.Point(288, 152)
        Me.catalog_Realiable.Name = "catalog_Realiable"
        Me.catalog_Realiable.TabIndex = 7
        Me.catalog_Realiable.Tag = "INPUT"
        Me.catalog_Realiable.Text = "Értékesíthető"
        '
        'daldelorCatalog
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(520, 384)
        Me.Controls.Add(Me.catalog_Realiable)
        Me.Controls.Add(Me.n_catalog_cattype_UniId)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.catalog_B2C)
        Me.Controls.Add(Me.catalog_B2B)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.catalog_Active)
        Me.Controls.Add(Me.c_catalog_Code)
        Me.Controls.Add(Me.c_catalog_Name)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.n_catlog_travcond_UniId)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.catalog_DateTo)
        Me.Controls.Add(Me.catalog_DateFrom)
        Me.Controls.Add(Me.Label58)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.catalog_Image)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.EmptyPicture)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "daldelorCatalog"
        Me.Text = "daldelorCatalog"
        Me.Controls.SetChildIndex(Me.EmptyPicture, 0)
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.catalog_Image, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.Label58, 0)
        Me.Controls.SetChildIndex(Me.catalog_DateFrom, 0)
        Me.Controls.SetChildIndex(Me.catalog_DateTo, 0)
        Me.Controls.SetChildIndex(Me.Label4, 0)
        Me.Controls.SetChildIndex(Me.Label5, 0)
        Me.Controls.SetChildIndex(Me.n_catlog_travcond_UniId, 0)
        Me.Controls.SetChildIndex(Me.Label6, 0)
        Me.Controls.SetChildIndex(Me.c_catalog_Name, 0)
        Me.Controls.SetChildIndex(Me.c_catalog_Code, 0)
        Me.Controls.SetChildIndex(Me.catalog_Active, 0)
        Me.Controls.SetChildIndex(Me.ListBox1, 0)
        Me.Controls.SetChildIndex(Me.catalog_B2B, 0)
        Me.Controls.SetChildIndex(Me.catalog_B2C, 0)
        Me.Controls.SetChildIndex(Me.Label3, 0)
        Me.Controls.SetChildIndex(Me.n_catalog_cattype_UniId, 0)
        Me.Controls.SetChildIndex(Me.catalog_Realiable, 0)
        CType(Me.ParentView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.catalog_DateTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.catalog_DateFrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CatalogDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._CommandHolder, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
