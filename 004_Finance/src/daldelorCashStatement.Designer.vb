Partial Class daldelorCashStatement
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
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cashstat_office_TechId As System.Windows.Forms.ComboBox
    Friend WithEvents cashstat_User_TechId As System.Windows.Forms.ComboBox
    Friend WithEvents cashstat_RegDate As C1.Win.C1Input.C1DateEdit
    Friend WithEvents cashstat_DateFrom As C1.Win.C1Input.C1DateEdit
    Friend WithEvents cashstat_DateTo As C1.Win.C1Input.C1DateEdit
    Friend WithEvents cashstat_Printed As System.Windows.Forms.CheckBox
    Friend WithEvents CashStatementDA As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents CashStatementDS As CashStatementDS
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents c_cashstat_Number As System.Windows.Forms.TextBox
    Friend WithEvents SqlSelectCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents SqlDeleteCommand1 As System.Data.SqlClient.SqlCommand

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(daldelorCashStatement))
        Me.Label1 = New System.Windows.Forms.Label
        Me.c_cashstat_Number = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.cashstat_office_TechId = New System.Windows.Forms.ComboBox
        Me.CashStatementDS = New Finance.CashStatementDS
        Me.cashstat_User_TechId = New System.Windows.Forms.ComboBox
        Me.cashstat_RegDate = New C1.Win.C1Input.C1DateEdit
        Me.cashstat_DateFrom = New C1.Win.C1Input.C1DateEdit
        Me.Label4 = New System.Windows.Forms.Label
        Me.cashstat_DateTo = New C1.Win.C1Input.C1DateEdit
        Me.cashstat_Printed = New System.Windows.Forms.CheckBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.CashStatementDA = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlDeleteCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlInsertCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlSelectCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand1 = New System.Data.SqlClient.SqlCommand
        Me.Label7 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label3 = New System.Windows.Forms.Label
        CType(Me.ParentView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CashStatementDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cashstat_RegDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cashstat_DateFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cashstat_DateTo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ParentView
        '
        Me.ParentView.Table = Me.CashStatementDS.istCashStatement
        '
        'ImageList
        '
        Me.ImageList.ImageStream = CType(resources.GetObject("ImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        '
        'Label1
        '
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(8, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(58, 17)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Sorszám:"
        '
        'c_cashstat_Number
        '
        Me.c_cashstat_Number.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.c_cashstat_Number.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "cashstat_Number"))
        Me.c_cashstat_Number.Enabled = False
        Me.c_cashstat_Number.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.c_cashstat_Number.Location = New System.Drawing.Point(64, 16)
        Me.c_cashstat_Number.MaxLength = 10
        Me.c_cashstat_Number.Name = "c_cashstat_Number"
        Me.c_cashstat_Number.Size = New System.Drawing.Size(224, 20)
        Me.c_cashstat_Number.TabIndex = 1
        Me.c_cashstat_Number.Tag = "SEARCH"
        Me.c_cashstat_Number.Text = ""
        '
        'Label2
        '
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(8, 88)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(58, 17)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Készült:"
        '
        'cashstat_office_TechId
        '
        Me.cashstat_office_TechId.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.cashstat_office_TechId.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ParentView, "cashstat_office_TechId"))
        Me.cashstat_office_TechId.DataSource = Me.CashStatementDS.istOffice
        Me.cashstat_office_TechId.DisplayMember = "office_Name"
        Me.cashstat_office_TechId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cashstat_office_TechId.Enabled = False
        Me.cashstat_office_TechId.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cashstat_office_TechId.ItemHeight = 13
        Me.cashstat_office_TechId.Location = New System.Drawing.Point(64, 40)
        Me.cashstat_office_TechId.Name = "cashstat_office_TechId"
        Me.cashstat_office_TechId.Size = New System.Drawing.Size(224, 21)
        Me.cashstat_office_TechId.TabIndex = 12
        Me.cashstat_office_TechId.TabStop = False
        Me.cashstat_office_TechId.Tag = ""
        Me.cashstat_office_TechId.ValueMember = "office_TechId"
        '
        'CashStatementDS
        '
        Me.CashStatementDS.DataSetName = "CashStatementDS"
        Me.CashStatementDS.Locale = New System.Globalization.CultureInfo("hu-HU")
        '
        'cashstat_User_TechId
        '
        Me.cashstat_User_TechId.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.cashstat_User_TechId.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ParentView, "cashstat_user_Techid"))
        Me.cashstat_User_TechId.DataSource = Me.CashStatementDS.istUser
        Me.cashstat_User_TechId.DisplayMember = "user_Name"
        Me.cashstat_User_TechId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cashstat_User_TechId.Enabled = False
        Me.cashstat_User_TechId.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cashstat_User_TechId.ItemHeight = 13
        Me.cashstat_User_TechId.Location = New System.Drawing.Point(64, 64)
        Me.cashstat_User_TechId.Name = "cashstat_User_TechId"
        Me.cashstat_User_TechId.Size = New System.Drawing.Size(224, 21)
        Me.cashstat_User_TechId.TabIndex = 13
        Me.cashstat_User_TechId.TabStop = False
        Me.cashstat_User_TechId.Tag = ""
        Me.cashstat_User_TechId.ValueMember = "user_TechId"
        '
        'cashstat_RegDate
        '
        Me.cashstat_RegDate.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.cashstat_RegDate.Calendar.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cashstat_RegDate.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParentView, "cashstat_RegDate"))
        Me.cashstat_RegDate.Enabled = False
        Me.cashstat_RegDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cashstat_RegDate.FormatType = C1.Win.C1Input.FormatTypeEnum.ShortDate
        Me.cashstat_RegDate.Location = New System.Drawing.Point(64, 88)
        Me.cashstat_RegDate.Name = "cashstat_RegDate"
        Me.cashstat_RegDate.Size = New System.Drawing.Size(224, 20)
        Me.cashstat_RegDate.TabIndex = 14
        Me.cashstat_RegDate.Tag = "SEARCH"
        Me.cashstat_RegDate.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.DropDown
        '
        'cashstat_DateFrom
        '
        Me.cashstat_DateFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.cashstat_DateFrom.Calendar.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cashstat_DateFrom.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParentView, "cashstat_DateFrom"))
        Me.cashstat_DateFrom.Enabled = False
        Me.cashstat_DateFrom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cashstat_DateFrom.FormatType = C1.Win.C1Input.FormatTypeEnum.ShortDate
        Me.cashstat_DateFrom.Location = New System.Drawing.Point(64, 112)
        Me.cashstat_DateFrom.Name = "cashstat_DateFrom"
        Me.cashstat_DateFrom.Size = New System.Drawing.Size(144, 20)
        Me.cashstat_DateFrom.TabIndex = 16
        Me.cashstat_DateFrom.Tag = Nothing
        Me.cashstat_DateFrom.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.DropDown
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label4.Location = New System.Drawing.Point(208, 112)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(32, 17)
        Me.Label4.TabIndex = 17
        Me.Label4.Text = "-tól"
        '
        'cashstat_DateTo
        '
        Me.cashstat_DateTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.cashstat_DateTo.Calendar.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cashstat_DateTo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParentView, "cashstat_DateTo"))
        Me.cashstat_DateTo.Enabled = False
        Me.cashstat_DateTo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cashstat_DateTo.FormatType = C1.Win.C1Input.FormatTypeEnum.ShortDate
        Me.cashstat_DateTo.Location = New System.Drawing.Point(64, 136)
        Me.cashstat_DateTo.Name = "cashstat_DateTo"
        Me.cashstat_DateTo.Size = New System.Drawing.Size(144, 20)
        Me.cashstat_DateTo.TabIndex = 18
        Me.cashstat_DateTo.Tag = Nothing
        Me.cashstat_DateTo.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.DropDown
        '
        'cashstat_Printed
        '
        Me.cashstat_Printed.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "cashstat_Printed"))
        Me.cashstat_Printed.Enabled = False
        Me.cashstat_Printed.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cashstat_Printed.Location = New System.Drawing.Point(64, 160)
        Me.cashstat_Printed.Name = "cashstat_Printed"
        Me.cashstat_Printed.Size = New System.Drawing.Size(80, 24)
        Me.cashstat_Printed.TabIndex = 19
        Me.cashstat_Printed.Tag = ""
        Me.cashstat_Printed.Text = "Nyomtatva"
        '
        'Label5
        '
        Me.Label5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label5.Location = New System.Drawing.Point(8, 40)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(58, 17)
        Me.Label5.TabIndex = 20
        Me.Label5.Text = "Iroda:"
        '
        'Label6
        '
        Me.Label6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label6.Location = New System.Drawing.Point(8, 64)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(58, 17)
        Me.Label6.TabIndex = 21
        Me.Label6.Text = "Rögzítő:"
        '
        'CashStatementDA
        '
        Me.CashStatementDA.DeleteCommand = Me.SqlDeleteCommand1
        Me.CashStatementDA.InsertCommand = Me.SqlInsertCommand1
        Me.CashStatementDA.SelectCommand = Me.SqlSelectCommand1
        Me.CashStatementDA.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "istCashStatement", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("cashstat_UniId", "cashstat_UniId"), New System.Data.Common.DataColumnMapping("cashstat_cashregcashin_UniId", "cashstat_cashregcashin_UniId"), New System.Data.Common.DataColumnMapping("cashstat_cashregcashout_UniId", "cashstat_cashregcashout_UniId"), New System.Data.Common.DataColumnMapping("cashstat_office_TechId", "cashstat_office_TechId"), New System.Data.Common.DataColumnMapping("cashstat_user_Techid", "cashstat_user_Techid"), New System.Data.Common.DataColumnMapping("cashstat_Number", "cashstat_Number"), New System.Data.Common.DataColumnMapping("cashstat_RegDate", "cashstat_RegDate"), New System.Data.Common.DataColumnMapping("cashstat_DateFrom", "cashstat_DateFrom"), New System.Data.Common.DataColumnMapping("cashstat_DateTo", "cashstat_DateTo"), New System.Data.Common.DataColumnMapping("cashstat_Printed", "cashstat_Printed")})})
        Me.CashStatementDA.UpdateCommand = Me.SqlUpdateCommand1
        '
        'SqlDeleteCommand1
        '
        Me.SqlDeleteCommand1.CommandText = "[istCashStatement_Delete]"
        Me.SqlDeleteCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlDeleteCommand1.Connection = Me.Connection
        Me.SqlDeleteCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlDeleteCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_cashstat_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "cashstat_UniId", System.Data.DataRowVersion.Original, Nothing))
        '
        'SqlInsertCommand1
        '
        Me.SqlInsertCommand1.CommandText = "[istCashStatement_Insert]"
        Me.SqlInsertCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlInsertCommand1.Connection = Me.Connection
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashstat_cashregcashin_UniId", System.Data.SqlDbType.Int, 4, "cashstat_cashregcashin_UniId"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashstat_cashregcashout_UniId", System.Data.SqlDbType.Int, 4, "cashstat_cashregcashout_UniId"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashstat_office_TechId", System.Data.SqlDbType.Int, 4, "cashstat_office_TechId"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashstat_user_Techid", System.Data.SqlDbType.Int, 4, "cashstat_user_Techid"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashstat_Number", System.Data.SqlDbType.VarChar, 50, "cashstat_Number"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashstat_RegDate", System.Data.SqlDbType.DateTime, 8, "cashstat_RegDate"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashstat_DateFrom", System.Data.SqlDbType.DateTime, 8, "cashstat_DateFrom"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashstat_DateTo", System.Data.SqlDbType.DateTime, 8, "cashstat_DateTo"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashstat_Printed", System.Data.SqlDbType.Bit, 1, "cashstat_Printed"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ErrorCode", System.Data.SqlDbType.VarChar, 4, System.Data.ParameterDirection.Output, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        '
        'SqlSelectCommand1
        '
        Me.SqlSelectCommand1.CommandText = "[istCashStatement_Select]"
        Me.SqlSelectCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlSelectCommand1.Connection = Me.Connection
        Me.SqlSelectCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlSelectCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashstat_cashregcashin_UniId", System.Data.SqlDbType.Int, 4))
        Me.SqlSelectCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashstat_cashregcashout_UniId", System.Data.SqlDbType.Int, 4))
        Me.SqlSelectCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@MaxRowsInPage", System.Data.SqlDbType.Int, 4))
        Me.SqlSelectCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@CurrentPage", System.Data.SqlDbType.Int, 4))
        '
        'SqlUpdateCommand1
        '
        Me.SqlUpdateCommand1.CommandText = "[istCashStatement_Update]"
        Me.SqlUpdateCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlUpdateCommand1.Connection = Me.Connection
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashstat_cashregcashin_UniId", System.Data.SqlDbType.Int, 4, "cashstat_cashregcashin_UniId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashstat_cashregcashout_UniId", System.Data.SqlDbType.Int, 4, "cashstat_cashregcashout_UniId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashstat_office_TechId", System.Data.SqlDbType.Int, 4, "cashstat_office_TechId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashstat_user_Techid", System.Data.SqlDbType.Int, 4, "cashstat_user_Techid"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashstat_Number", System.Data.SqlDbType.VarChar, 50, "cashstat_Number"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashstat_RegDate", System.Data.SqlDbType.DateTime, 8, "cashstat_RegDate"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashstat_DateFrom", System.Data.SqlDbType.DateTime, 8, "cashstat_DateFrom"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashstat_DateTo", System.Data.SqlDbType.DateTime, 8, "cashstat_DateTo"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashstat_Printed", System.Data.SqlDbType.Bit, 1, "cashstat_Printed"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_cashstat_UniId", System.Data.SqlDbType.Int, 4))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@cashstat_UniId", System.Data.SqlDbType.Int, 4, "cashstat_UniId"))
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label7.Location = New System.Drawing.Point(208, 136)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(32, 17)
        Me.Label7.TabIndex = 22
        Me.Label7.Text = "-ig"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.c_cashstat_Number)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.cashstat_DateFrom)
        Me.GroupBox1.Controls.Add(Me.cashstat_DateTo)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.cashstat_Printed)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.cashstat_User_TechId)
        Me.GroupBox1.Controls.Add(Me.cashstat_RegDate)
        Me.GroupBox1.Controls.Add(Me.cashstat_office_TechId)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(296, 192)
        Me.GroupBox1.TabIndex = 23
        Me.GroupBox1.TabStop = False
        '
        'Label3
        '
        Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label3.Location = New System.Drawing.Point(8, 112)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(58, 17)
        Me.Label3.TabIndex = 15
        Me.Label3.Text = "Dátum:"
        '
        'daldelorCashStatement
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(314, 199)
        Me.Controls.Add(Me.GroupBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Name = "daldelorCashStatement"
        Me.TableStartPosition = CaltaVik.Enums.StartPositions.BottomLeft
        Me.Text = "Pénztárjelentés"
        Me.Controls.SetChildIndex(Me.GroupBox1, 0)
        CType(Me.ParentView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CashStatementDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cashstat_RegDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cashstat_DateFrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cashstat_DateTo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
