Partial Class daldelorTimeTable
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents timetabe_RegDate As C1.Win.C1Input.C1DateEdit
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents timetab_Date As C1.Win.C1Input.C1DateEdit
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents HetfoLb As System.Windows.Forms.Label
    Friend WithEvents KeddLb As System.Windows.Forms.Label
    Friend WithEvents SzerdaLb As System.Windows.Forms.Label
    Friend WithEvents CsutortokLb As System.Windows.Forms.Label
    Friend WithEvents PentekLb As System.Windows.Forms.Label
    Friend WithEvents SzombatLb As System.Windows.Forms.Label
    Friend WithEvents VasarnapLb As System.Windows.Forms.Label
    Friend WithEvents SqlSelectCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents TimeTableDA As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlDeleteCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents TimeTableDS As BRADENO.TimeTableDS
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents WorkStatusView1 As System.Data.DataView
    Friend WithEvents WorkStatusView2 As System.Data.DataView
    Friend WithEvents WorkStatusView3 As System.Data.DataView
    Friend WithEvents WorkStatusView4 As System.Data.DataView
    Friend WithEvents WorkStatusView5 As System.Data.DataView
    Friend WithEvents WorkStatusView6 As System.Data.DataView
    Friend WithEvents WorkStatusView7 As System.Data.DataView
    Friend WithEvents MonthGB As System.Windows.Forms.GroupBox
    Friend WithEvents d_1 As System.Windows.Forms.ComboBox
    Friend WithEvents fr_1 As C1.Win.C1Input.C1DateEdit
    Friend WithEvents to_1 As C1.Win.C1Input.C1DateEdit
    Friend WithEvents to_2 As C1.Win.C1Input.C1DateEdit
    Friend WithEvents fr_2 As C1.Win.C1Input.C1DateEdit
    Friend WithEvents d_2 As System.Windows.Forms.ComboBox
    Friend WithEvents to_3 As C1.Win.C1Input.C1DateEdit
    Friend WithEvents fr_3 As C1.Win.C1Input.C1DateEdit
    Friend WithEvents d_3 As System.Windows.Forms.ComboBox
    Friend WithEvents to_4 As C1.Win.C1Input.C1DateEdit
    Friend WithEvents fr_4 As C1.Win.C1Input.C1DateEdit
    Friend WithEvents d_4 As System.Windows.Forms.ComboBox
    Friend WithEvents d_7 As System.Windows.Forms.ComboBox
    Friend WithEvents to_5 As C1.Win.C1Input.C1DateEdit
    Friend WithEvents fr_5 As C1.Win.C1Input.C1DateEdit
    Friend WithEvents d_5 As System.Windows.Forms.ComboBox
    Friend WithEvents fr_7 As C1.Win.C1Input.C1DateEdit
    Friend WithEvents to_7 As C1.Win.C1Input.C1DateEdit
    Friend WithEvents d_6 As System.Windows.Forms.ComboBox
    Friend WithEvents fr_6 As C1.Win.C1Input.C1DateEdit
    Friend WithEvents to_6 As C1.Win.C1Input.C1DateEdit

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(daldelorTimeTable))
        Me.Label1 = New System.Windows.Forms.Label
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.TimeTableDS = New BRADENO.TimeTableDS
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.timetabe_RegDate = New C1.Win.C1Input.C1DateEdit
        Me.Label4 = New System.Windows.Forms.Label
        Me.timetab_Date = New C1.Win.C1Input.C1DateEdit
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.HetfoLb = New System.Windows.Forms.Label
        Me.d_1 = New System.Windows.Forms.ComboBox
        Me.WorkStatusView1 = New System.Data.DataView
        Me.fr_1 = New C1.Win.C1Input.C1DateEdit
        Me.Label8 = New System.Windows.Forms.Label
        Me.to_1 = New C1.Win.C1Input.C1DateEdit
        Me.to_2 = New C1.Win.C1Input.C1DateEdit
        Me.Label7 = New System.Windows.Forms.Label
        Me.fr_2 = New C1.Win.C1Input.C1DateEdit
        Me.d_2 = New System.Windows.Forms.ComboBox
        Me.WorkStatusView2 = New System.Data.DataView
        Me.KeddLb = New System.Windows.Forms.Label
        Me.to_3 = New C1.Win.C1Input.C1DateEdit
        Me.Label10 = New System.Windows.Forms.Label
        Me.fr_3 = New C1.Win.C1Input.C1DateEdit
        Me.d_3 = New System.Windows.Forms.ComboBox
        Me.WorkStatusView3 = New System.Data.DataView
        Me.SzerdaLb = New System.Windows.Forms.Label
        Me.to_4 = New C1.Win.C1Input.C1DateEdit
        Me.Label12 = New System.Windows.Forms.Label
        Me.fr_4 = New C1.Win.C1Input.C1DateEdit
        Me.d_4 = New System.Windows.Forms.ComboBox
        Me.WorkStatusView4 = New System.Data.DataView
        Me.CsutortokLb = New System.Windows.Forms.Label
        Me.to_5 = New C1.Win.C1Input.C1DateEdit
        Me.Label14 = New System.Windows.Forms.Label
        Me.fr_5 = New C1.Win.C1Input.C1DateEdit
        Me.d_5 = New System.Windows.Forms.ComboBox
        Me.WorkStatusView5 = New System.Data.DataView
        Me.PentekLb = New System.Windows.Forms.Label
        Me.to_6 = New C1.Win.C1Input.C1DateEdit
        Me.Label16 = New System.Windows.Forms.Label
        Me.fr_6 = New C1.Win.C1Input.C1DateEdit
        Me.d_6 = New System.Windows.Forms.ComboBox
        Me.WorkStatusView6 = New System.Data.DataView
        Me.SzombatLb = New System.Windows.Forms.Label
        Me.to_7 = New C1.Win.C1Input.C1DateEdit
        Me.Label18 = New System.Windows.Forms.Label
        Me.fr_7 = New C1.Win.C1Input.C1DateEdit
        Me.d_7 = New System.Windows.Forms.ComboBox
        Me.WorkStatusView7 = New System.Data.DataView
        Me.VasarnapLb = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.MonthGB = New System.Windows.Forms.GroupBox
        Me.TimeTableDA = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlDeleteCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlInsertCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlSelectCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand1 = New System.Data.SqlClient.SqlCommand
        Me.TextBox2 = New System.Windows.Forms.TextBox
        CType(Me.ParentView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TimeTableDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.timetabe_RegDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.timetab_Date, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WorkStatusView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fr_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.to_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.to_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fr_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WorkStatusView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.to_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fr_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WorkStatusView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.to_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fr_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WorkStatusView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.to_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fr_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WorkStatusView5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.to_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fr_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WorkStatusView6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.to_7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fr_7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WorkStatusView7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MonthGB.SuspendLayout()
        Me.SuspendLayout()
        '
        'ParentView
        '
        Me.ParentView.Table = Me.TimeTableDS.istTimeTable
        '
        'ImageList
        '
        Me.ImageList.ImageStream = CType(resources.GetObject("ImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(16, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(48, 16)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Név:"
        '
        'ComboBox1
        '
        Me.ComboBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.ComboBox1.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ParentView, "timetab_user_TechId"))
        Me.ComboBox1.DataSource = Me.TimeTableDS.istUser
        Me.ComboBox1.DisplayMember = "user_Name"
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Enabled = False
        Me.ComboBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ComboBox1.Location = New System.Drawing.Point(96, 8)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(216, 21)
        Me.ComboBox1.TabIndex = 2
        Me.ComboBox1.Tag = ""
        Me.ComboBox1.ValueMember = "user_TechId"
        '
        'TimeTableDS
        '
        Me.TimeTableDS.DataSetName = "TimeTableDS"
        Me.TimeTableDS.Locale = New System.Globalization.CultureInfo("hu-HU")
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(16, 32)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(48, 16)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Iroda:"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(16, 56)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(48, 16)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Rögzítve:"
        '
        'timetabe_RegDate
        '
        Me.timetabe_RegDate.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.timetabe_RegDate.Calendar.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.timetabe_RegDate.Calendar.ShowClearButton = False
        Me.timetabe_RegDate.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParentView, "timetab_RegDate"))
        Me.timetabe_RegDate.Enabled = False
        Me.timetabe_RegDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.timetabe_RegDate.FormatType = C1.Win.C1Input.FormatTypeEnum.ShortDate
        Me.timetabe_RegDate.Location = New System.Drawing.Point(96, 56)
        Me.timetabe_RegDate.Name = "timetabe_RegDate"
        Me.timetabe_RegDate.Size = New System.Drawing.Size(144, 20)
        Me.timetabe_RegDate.TabIndex = 139
        Me.timetabe_RegDate.Tag = Nothing
        Me.timetabe_RegDate.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.DropDown
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(16, 88)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(48, 16)
        Me.Label4.TabIndex = 140
        Me.Label4.Text = "Dátum:"
        '
        'timetab_Date
        '
        Me.timetab_Date.AllowDbNull = False
        Me.timetab_Date.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.timetab_Date.Calendar.FirstDayOfWeek = System.Windows.Forms.Day.Monday
        Me.timetab_Date.Calendar.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.timetab_Date.Calendar.ShowClearButton = False
        Me.timetab_Date.Calendar.ShowWeekNumbers = True
        Me.timetab_Date.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParentView, "timetab_Date"))
        Me.timetab_Date.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.timetab_Date.FormatType = C1.Win.C1Input.FormatTypeEnum.LongDate
        Me.timetab_Date.Location = New System.Drawing.Point(96, 88)
        Me.timetab_Date.Name = "timetab_Date"
        Me.timetab_Date.ShowContextMenu = False
        Me.timetab_Date.Size = New System.Drawing.Size(144, 20)
        Me.timetab_Date.TabIndex = 141
        Me.timetab_Date.Tag = "INPUT"
        Me.timetab_Date.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.DropDown
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "timetab_WeekOfYear"))
        Me.TextBox1.Enabled = False
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(240, 88)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(32, 20)
        Me.TextBox1.TabIndex = 142
        Me.TextBox1.Text = ""
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(272, 96)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(48, 16)
        Me.Label5.TabIndex = 143
        Me.Label5.Text = ". hét"
        '
        'HetfoLb
        '
        Me.HetfoLb.Location = New System.Drawing.Point(8, 24)
        Me.HetfoLb.Name = "HetfoLb"
        Me.HetfoLb.Size = New System.Drawing.Size(80, 16)
        Me.HetfoLb.TabIndex = 144
        Me.HetfoLb.Text = "Hétfő:"
        '
        'd_1
        '
        Me.d_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.d_1.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ParentView, "timetab_workstatus_UniId1"))
        Me.d_1.DataSource = Me.WorkStatusView1
        Me.d_1.DisplayMember = "workstatus_Name"
        Me.d_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.d_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.d_1.Location = New System.Drawing.Point(88, 16)
        Me.d_1.Name = "d_1"
        Me.d_1.Size = New System.Drawing.Size(216, 21)
        Me.d_1.TabIndex = 146
        Me.d_1.Tag = "INPUT"
        Me.d_1.ValueMember = "workstatus_UniId"
        '
        'WorkStatusView1
        '
        Me.WorkStatusView1.Table = Me.TimeTableDS.istWorkStatus
        '
        'fr_1
        '
        Me.fr_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.fr_1.Calendar.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.fr_1.Calendar.ShowClearButton = False
        Me.fr_1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParentView, "timetab_StartTime1"))
        Me.fr_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.fr_1.FormatType = C1.Win.C1Input.FormatTypeEnum.ShortTime
        Me.fr_1.Location = New System.Drawing.Point(304, 16)
        Me.fr_1.Name = "fr_1"
        Me.fr_1.Size = New System.Drawing.Size(56, 20)
        Me.fr_1.TabIndex = 147
        Me.fr_1.Tag = "INPUT"
        Me.fr_1.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.UpDown
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label8.Location = New System.Drawing.Point(360, 16)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(8, 16)
        Me.Label8.TabIndex = 148
        Me.Label8.Text = "-"
        '
        'to_1
        '
        Me.to_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.to_1.Calendar.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.to_1.Calendar.ShowClearButton = False
        Me.to_1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParentView, "timetab_EndTime1"))
        Me.to_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.to_1.FormatType = C1.Win.C1Input.FormatTypeEnum.ShortTime
        Me.to_1.Location = New System.Drawing.Point(368, 16)
        Me.to_1.Name = "to_1"
        Me.to_1.Size = New System.Drawing.Size(56, 20)
        Me.to_1.TabIndex = 149
        Me.to_1.Tag = "INPUT"
        Me.to_1.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.UpDown
        '
        'to_2
        '
        Me.to_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.to_2.Calendar.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.to_2.Calendar.ShowClearButton = False
        Me.to_2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParentView, "timetab_EndTime2"))
        Me.to_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.to_2.FormatType = C1.Win.C1Input.FormatTypeEnum.ShortTime
        Me.to_2.Location = New System.Drawing.Point(368, 40)
        Me.to_2.Name = "to_2"
        Me.to_2.Size = New System.Drawing.Size(56, 20)
        Me.to_2.TabIndex = 154
        Me.to_2.Tag = "INPUT"
        Me.to_2.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.UpDown
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label7.Location = New System.Drawing.Point(360, 40)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(8, 16)
        Me.Label7.TabIndex = 153
        Me.Label7.Text = "-"
        '
        'fr_2
        '
        Me.fr_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.fr_2.Calendar.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.fr_2.Calendar.ShowClearButton = False
        Me.fr_2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParentView, "timetab_StartTime2"))
        Me.fr_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.fr_2.FormatType = C1.Win.C1Input.FormatTypeEnum.ShortTime
        Me.fr_2.Location = New System.Drawing.Point(304, 40)
        Me.fr_2.Name = "fr_2"
        Me.fr_2.Size = New System.Drawing.Size(56, 20)
        Me.fr_2.TabIndex = 152
        Me.fr_2.Tag = "INPUT"
        Me.fr_2.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.UpDown
        '
        'd_2
        '
        Me.d_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.d_2.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ParentView, "timetab_workstatus_UniId2"))
        Me.d_2.DataSource = Me.WorkStatusView2
        Me.d_2.DisplayMember = "workstatus_Name"
        Me.d_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.d_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.d_2.Location = New System.Drawing.Point(88, 40)
        Me.d_2.Name = "d_2"
        Me.d_2.Size = New System.Drawing.Size(216, 21)
        Me.d_2.TabIndex = 151
        Me.d_2.Tag = "INPUT"
        Me.d_2.ValueMember = "workstatus_UniId"
        '
        'WorkStatusView2
        '
        Me.WorkStatusView2.Table = Me.TimeTableDS.istWorkStatus
        '
        'KeddLb
        '
        Me.KeddLb.Location = New System.Drawing.Point(8, 48)
        Me.KeddLb.Name = "KeddLb"
        Me.KeddLb.Size = New System.Drawing.Size(80, 16)
        Me.KeddLb.TabIndex = 150
        Me.KeddLb.Text = "Kedd:"
        '
        'to_3
        '
        Me.to_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.to_3.Calendar.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.to_3.Calendar.ShowClearButton = False
        Me.to_3.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParentView, "timetab_EndTime3"))
        Me.to_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.to_3.FormatType = C1.Win.C1Input.FormatTypeEnum.ShortTime
        Me.to_3.Location = New System.Drawing.Point(368, 64)
        Me.to_3.Name = "to_3"
        Me.to_3.Size = New System.Drawing.Size(56, 20)
        Me.to_3.TabIndex = 159
        Me.to_3.Tag = "INPUT"
        Me.to_3.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.UpDown
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label10.Location = New System.Drawing.Point(360, 64)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(8, 16)
        Me.Label10.TabIndex = 158
        Me.Label10.Text = "-"
        '
        'fr_3
        '
        Me.fr_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.fr_3.Calendar.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.fr_3.Calendar.ShowClearButton = False
        Me.fr_3.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParentView, "timetab_StartTime3"))
        Me.fr_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.fr_3.FormatType = C1.Win.C1Input.FormatTypeEnum.ShortTime
        Me.fr_3.Location = New System.Drawing.Point(304, 64)
        Me.fr_3.Name = "fr_3"
        Me.fr_3.Size = New System.Drawing.Size(56, 20)
        Me.fr_3.TabIndex = 157
        Me.fr_3.Tag = "INPUT"
        Me.fr_3.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.UpDown
        '
        'd_3
        '
        Me.d_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.d_3.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ParentView, "timetab_workstatus_UniId3"))
        Me.d_3.DataSource = Me.WorkStatusView3
        Me.d_3.DisplayMember = "workstatus_Name"
        Me.d_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.d_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.d_3.Location = New System.Drawing.Point(88, 64)
        Me.d_3.Name = "d_3"
        Me.d_3.Size = New System.Drawing.Size(216, 21)
        Me.d_3.TabIndex = 156
        Me.d_3.Tag = "INPUT"
        Me.d_3.ValueMember = "workstatus_UniId"
        '
        'WorkStatusView3
        '
        Me.WorkStatusView3.Table = Me.TimeTableDS.istWorkStatus
        '
        'SzerdaLb
        '
        Me.SzerdaLb.Location = New System.Drawing.Point(8, 72)
        Me.SzerdaLb.Name = "SzerdaLb"
        Me.SzerdaLb.Size = New System.Drawing.Size(80, 16)
        Me.SzerdaLb.TabIndex = 155
        Me.SzerdaLb.Text = "Szerda:"
        '
        'to_4
        '
        Me.to_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.to_4.Calendar.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.to_4.Calendar.ShowClearButton = False
        Me.to_4.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParentView, "timetab_EndTime4"))
        Me.to_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.to_4.FormatType = C1.Win.C1Input.FormatTypeEnum.ShortTime
        Me.to_4.Location = New System.Drawing.Point(368, 88)
        Me.to_4.Name = "to_4"
        Me.to_4.Size = New System.Drawing.Size(56, 20)
        Me.to_4.TabIndex = 164
        Me.to_4.Tag = "INPUT"
        Me.to_4.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.UpDown
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label12.Location = New System.Drawing.Point(360, 88)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(8, 16)
        Me.Label12.TabIndex = 163
        Me.Label12.Text = "-"
        '
        'fr_4
        '
        Me.fr_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.fr_4.Calendar.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.fr_4.Calendar.ShowClearButton = False
        Me.fr_4.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParentView, "timetab_StartTime4"))
        Me.fr_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.fr_4.FormatType = C1.Win.C1Input.FormatTypeEnum.ShortTime
        Me.fr_4.Location = New System.Drawing.Point(304, 88)
        Me.fr_4.Name = "fr_4"
        Me.fr_4.Size = New System.Drawing.Size(56, 20)
        Me.fr_4.TabIndex = 162
        Me.fr_4.Tag = "INPUT"
        Me.fr_4.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.UpDown
        '
        'd_4
        '
        Me.d_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.d_4.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ParentView, "timetab_workstatus_UniId4"))
        Me.d_4.DataSource = Me.WorkStatusView4
        Me.d_4.DisplayMember = "workstatus_Name"
        Me.d_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.d_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.d_4.Location = New System.Drawing.Point(88, 88)
        Me.d_4.Name = "d_4"
        Me.d_4.Size = New System.Drawing.Size(216, 21)
        Me.d_4.TabIndex = 161
        Me.d_4.Tag = "INPUT"
        Me.d_4.ValueMember = "workstatus_UniId"
        '
        'WorkStatusView4
        '
        Me.WorkStatusView4.Table = Me.TimeTableDS.istWorkStatus
        '
        'CsutortokLb
        '
        Me.CsutortokLb.Location = New System.Drawing.Point(8, 96)
        Me.CsutortokLb.Name = "CsutortokLb"
        Me.CsutortokLb.Size = New System.Drawing.Size(88, 16)
        Me.CsutortokLb.TabIndex = 160
        Me.CsutortokLb.Text = "Csütörtök:"
        '
        'to_5
        '
        Me.to_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.to_5.Calendar.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.to_5.Calendar.ShowClearButton = False
        Me.to_5.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParentView, "timetab_EndTime5"))
        Me.to_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.to_5.FormatType = C1.Win.C1Input.FormatTypeEnum.ShortTime
        Me.to_5.Location = New System.Drawing.Point(368, 112)
        Me.to_5.Name = "to_5"
        Me.to_5.Size = New System.Drawing.Size(56, 20)
        Me.to_5.TabIndex = 169
        Me.to_5.Tag = "INPUT"
        Me.to_5.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.UpDown
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label14.Location = New System.Drawing.Point(360, 112)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(8, 16)
        Me.Label14.TabIndex = 168
        Me.Label14.Text = "-"
        '
        'fr_5
        '
        Me.fr_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.fr_5.Calendar.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.fr_5.Calendar.ShowClearButton = False
        Me.fr_5.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParentView, "timetab_StartTime5"))
        Me.fr_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.fr_5.FormatType = C1.Win.C1Input.FormatTypeEnum.ShortTime
        Me.fr_5.Location = New System.Drawing.Point(304, 112)
        Me.fr_5.Name = "fr_5"
        Me.fr_5.Size = New System.Drawing.Size(56, 20)
        Me.fr_5.TabIndex = 167
        Me.fr_5.Tag = "INPUT"
        Me.fr_5.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.UpDown
        '
        'd_5
        '
        Me.d_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.d_5.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ParentView, "timetab_workstatus_UniId5"))
        Me.d_5.DataSource = Me.WorkStatusView5
        Me.d_5.DisplayMember = "workstatus_Name"
        Me.d_5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.d_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.d_5.Location = New System.Drawing.Point(88, 112)
        Me.d_5.Name = "d_5"
        Me.d_5.Size = New System.Drawing.Size(216, 21)
        Me.d_5.TabIndex = 166
        Me.d_5.Tag = "INPUT"
        Me.d_5.ValueMember = "workstatus_UniId"
        '
        'WorkStatusView5
        '
        Me.WorkStatusView5.Table = Me.TimeTableDS.istWorkStatus
        '
        'PentekLb
        '
        Me.PentekLb.Location = New System.Drawing.Point(8, 120)
        Me.PentekLb.Name = "PentekLb"
        Me.PentekLb.Size = New System.Drawing.Size(80, 16)
        Me.PentekLb.TabIndex = 165
        Me.PentekLb.Text = "Péntek:"
        '
        'to_6
        '
        Me.to_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.to_6.Calendar.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.to_6.Calendar.ShowClearButton = False
        Me.to_6.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParentView, "timetab_EndTime6"))
        Me.to_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.to_6.FormatType = C1.Win.C1Input.FormatTypeEnum.ShortTime
        Me.to_6.Location = New System.Drawing.Point(368, 152)
        Me.to_6.Name = "to_6"
        Me.to_6.Size = New System.Drawing.Size(56, 20)
        Me.to_6.TabIndex = 174
        Me.to_6.Tag = "INPUT"
        Me.to_6.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.UpDown
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label16.Location = New System.Drawing.Point(360, 152)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(8, 16)
        Me.Label16.TabIndex = 173
        Me.Label16.Text = "-"
        '
        'fr_6
        '
        Me.fr_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.fr_6.Calendar.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.fr_6.Calendar.ShowClearButton = False
        Me.fr_6.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParentView, "timetab_StartTime6"))
        Me.fr_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.fr_6.FormatType = C1.Win.C1Input.FormatTypeEnum.ShortTime
        Me.fr_6.Location = New System.Drawing.Point(304, 152)
        Me.fr_6.Name = "fr_6"
        Me.fr_6.Size = New System.Drawing.Size(56, 20)
        Me.fr_6.TabIndex = 172
        Me.fr_6.Tag = "INPUT"
        Me.fr_6.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.UpDown
        '
        'd_6
        '
        Me.d_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.d_6.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ParentView, "timetab_workstatus_UniId6"))
        Me.d_6.DataSource = Me.WorkStatusView6
        Me.d_6.DisplayMember = "workstatus_Name"
        Me.d_6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.d_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.d_6.Location = New System.Drawing.Point(88, 152)
        Me.d_6.Name = "d_6"
        Me.d_6.Size = New System.Drawing.Size(216, 21)
        Me.d_6.TabIndex = 171
        Me.d_6.Tag = "INPUT"
        Me.d_6.ValueMember = "workstatus_UniId"
        '
        'WorkStatusView6
        '
        Me.WorkStatusView6.Table = Me.TimeTableDS.istWorkStatus
        '
        'SzombatLb
        '
        Me.SzombatLb.Location = New System.Drawing.Point(8, 152)
        Me.SzombatLb.Name = "SzombatLb"
        Me.SzombatLb.Size = New System.Drawing.Size(80, 16)
        Me.SzombatLb.TabIndex = 170
        Me.SzombatLb.Text = "Szombat:"
        '
        'to_7
        '
        Me.to_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.to_7.Calendar.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.to_7.Calendar.ShowClearButton = False
        Me.to_7.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParentView, "timetab_EndTime7"))
        Me.to_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.to_7.FormatType = C1.Win.C1Input.FormatTypeEnum.ShortTime
        Me.to_7.Location = New System.Drawing.Point(368, 176)
        Me.to_7.Name = "to_7"
        Me.to_7.Size = New System.Drawing.Size(56, 20)
        Me.to_7.TabIndex = 179
        Me.to_7.Tag = "INPUT"
        Me.to_7.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.UpDown
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label18.Location = New System.Drawing.Point(360, 176)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(8, 16)
        Me.Label18.TabIndex = 178
        Me.Label18.Text = "-"
        '
        'fr_7
        '
        Me.fr_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.fr_7.Calendar.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.fr_7.Calendar.ShowClearButton = False
        Me.fr_7.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParentView, "timetab_StartTime7"))
        Me.fr_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.fr_7.FormatType = C1.Win.C1Input.FormatTypeEnum.ShortTime
        Me.fr_7.Location = New System.Drawing.Point(304, 176)
        Me.fr_7.Name = "fr_7"
        Me.fr_7.Size = New System.Drawing.Size(56, 20)
        Me.fr_7.TabIndex = 177
        Me.fr_7.Tag = "INPUT"
        Me.fr_7.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.UpDown
        '
        'd_7
        '
        Me.d_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.d_7.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ParentView, "timetab_workstatus_UniId7"))
        Me.d_7.DataSource = Me.WorkStatusView7
        Me.d_7.DisplayMember = "workstatus_Name"
        Me.d_7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.d_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.d_7.Location = New System.Drawing.Point(88, 176)
        Me.d_7.Name = "d_7"
        Me.d_7.Size = New System.Drawing.Size(216, 21)
        Me.d_7.TabIndex = 176
        Me.d_7.Tag = "INPUT"
        Me.d_7.ValueMember = "workstatus_UniId"
        '
        'WorkStatusView7
        '
        Me.WorkStatusView7.Table = Me.TimeTableDS.istWorkStatus
        '
        'VasarnapLb
        '
        Me.VasarnapLb.Location = New System.Drawing.Point(8, 176)
        Me.VasarnapLb.Name = "VasarnapLb"
        Me.VasarnapLb.Size = New System.Drawing.Size(88, 16)
        Me.VasarnapLb.TabIndex = 175
        Me.VasarnapLb.Text = "Vasárnap:"
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(88, 136)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(336, 8)
        Me.GroupBox1.TabIndex = 180
        Me.GroupBox1.TabStop = False
        '
        'MonthGB
        '
        Me.MonthGB.Controls.Add(Me.to_6)
        Me.MonthGB.Controls.Add(Me.to_5)
        Me.MonthGB.Controls.Add(Me.d_7)
        Me.MonthGB.Controls.Add(Me.to_4)
        Me.MonthGB.Controls.Add(Me.to_3)
        Me.MonthGB.Controls.Add(Me.d_6)
        Me.MonthGB.Controls.Add(Me.SzombatLb)
        Me.MonthGB.Controls.Add(Me.d_3)
        Me.MonthGB.Controls.Add(Me.SzerdaLb)
        Me.MonthGB.Controls.Add(Me.KeddLb)
        Me.MonthGB.Controls.Add(Me.d_5)
        Me.MonthGB.Controls.Add(Me.PentekLb)
        Me.MonthGB.Controls.Add(Me.d_2)
        Me.MonthGB.Controls.Add(Me.VasarnapLb)
        Me.MonthGB.Controls.Add(Me.to_2)
        Me.MonthGB.Controls.Add(Me.HetfoLb)
        Me.MonthGB.Controls.Add(Me.to_7)
        Me.MonthGB.Controls.Add(Me.to_1)
        Me.MonthGB.Controls.Add(Me.d_4)
        Me.MonthGB.Controls.Add(Me.CsutortokLb)
        Me.MonthGB.Controls.Add(Me.d_1)
        Me.MonthGB.Controls.Add(Me.GroupBox1)
        Me.MonthGB.Controls.Add(Me.Label14)
        Me.MonthGB.Controls.Add(Me.Label16)
        Me.MonthGB.Controls.Add(Me.Label10)
        Me.MonthGB.Controls.Add(Me.Label8)
        Me.MonthGB.Controls.Add(Me.Label7)
        Me.MonthGB.Controls.Add(Me.Label12)
        Me.MonthGB.Controls.Add(Me.Label18)
        Me.MonthGB.Controls.Add(Me.fr_5)
        Me.MonthGB.Controls.Add(Me.fr_4)
        Me.MonthGB.Controls.Add(Me.fr_1)
        Me.MonthGB.Controls.Add(Me.fr_7)
        Me.MonthGB.Controls.Add(Me.fr_3)
        Me.MonthGB.Controls.Add(Me.fr_2)
        Me.MonthGB.Controls.Add(Me.fr_6)
        Me.MonthGB.Location = New System.Drawing.Point(8, 120)
        Me.MonthGB.Name = "MonthGB"
        Me.MonthGB.Size = New System.Drawing.Size(432, 208)
        Me.MonthGB.TabIndex = 181
        Me.MonthGB.TabStop = False
        Me.MonthGB.Tag = "CONTAINER"
        '
        'TimeTableDA
        '
        Me.TimeTableDA.DeleteCommand = Me.SqlDeleteCommand1
        Me.TimeTableDA.InsertCommand = Me.SqlInsertCommand1
        Me.TimeTableDA.SelectCommand = Me.SqlSelectCommand1
        Me.TimeTableDA.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "istTimeTable", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("timetab_UniId", "timetab_UniId"), New System.Data.Common.DataColumnMapping("timetab_SysActive", "timetab_SysActive"), New System.Data.Common.DataColumnMapping("timetab_user_TechId", "timetab_user_TechId"), New System.Data.Common.DataColumnMapping("timetab_WeekOfYear", "timetab_WeekOfYear"), New System.Data.Common.DataColumnMapping("timetab_Date", "timetab_Date"), New System.Data.Common.DataColumnMapping("timetab_StartTime1", "timetab_StartTime1"), New System.Data.Common.DataColumnMapping("timetab_StartTime2", "timetab_StartTime2"), New System.Data.Common.DataColumnMapping("timetab_StartTime3", "timetab_StartTime3"), New System.Data.Common.DataColumnMapping("timetab_StartTime4", "timetab_StartTime4"), New System.Data.Common.DataColumnMapping("timetab_StartTime5", "timetab_StartTime5"), New System.Data.Common.DataColumnMapping("timetab_StartTime6", "timetab_StartTime6"), New System.Data.Common.DataColumnMapping("timetab_StartTime7", "timetab_StartTime7"), New System.Data.Common.DataColumnMapping("timetab_EndTime1", "timetab_EndTime1"), New System.Data.Common.DataColumnMapping("timetab_EndTime2", "timetab_EndTime2"), New System.Data.Common.DataColumnMapping("timetab_EndTime3", "timetab_EndTime3"), New System.Data.Common.DataColumnMapping("timetab_EndTime4", "timetab_EndTime4"), New System.Data.Common.DataColumnMapping("timetab_EndTime5", "timetab_EndTime5"), New System.Data.Common.DataColumnMapping("timetab_EndTime6", "timetab_EndTime6"), New System.Data.Common.DataColumnMapping("timetab_EndTime7", "timetab_EndTime7"), New System.Data.Common.DataColumnMapping("timetab_workstatus_UniId1", "timetab_workstatus_UniId1"), New System.Data.Common.DataColumnMapping("timetab_workstatus_UniId2", "timetab_workstatus_UniId2"), New System.Data.Common.DataColumnMapping("timetab_workstatus_UniId3", "timetab_workstatus_UniId3"), New System.Data.Common.DataColumnMapping("timetab_workstatus_UniId4", "timetab_workstatus_UniId4"), New System.Data.Common.DataColumnMapping("timetab_workstatus_UniId5", "timetab_workstatus_UniId5"), New System.Data.Common.DataColumnMapping("timetab_workstatus_UniId6", "timetab_workstatus_UniId6"), New System.Data.Common.DataColumnMapping("timetab_workstatus_UniId7", "timetab_workstatus_UniId7"), New System.Data.Common.DataColumnMapping("timetab_PrePost", "timetab_PrePost"), New System.Data.Common.DataColumnMapping("timetab_RegDate", "timetab_RegDate")})})
        Me.TimeTableDA.UpdateCommand = Me.SqlUpdateCommand1
        '
        'SqlDeleteCommand1
        '
        Me.SqlDeleteCommand1.CommandText = "[istTimeTableSP_Delete]"
        Me.SqlDeleteCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlDeleteCommand1.Connection = Me.Connection
        Me.SqlDeleteCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlDeleteCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_timetab_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "timetab_UniId", System.Data.DataRowVersion.Original, Nothing))
        '
        'SqlInsertCommand1
        '
        Me.SqlInsertCommand1.CommandText = "[istTimeTableSP_Insert]"
        Me.SqlInsertCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlInsertCommand1.Connection = Me.Connection
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@timetab_SysActive", System.Data.SqlDbType.Bit, 1, "timetab_SysActive"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@timetab_user_TechId", System.Data.SqlDbType.Int, 4, "timetab_user_TechId"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@timetab_WeekOfYear", System.Data.SqlDbType.Int, 4, "timetab_WeekOfYear"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@timetab_Date", System.Data.SqlDbType.DateTime, 8, "timetab_Date"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@timetab_StartTime1", System.Data.SqlDbType.DateTime, 8, "timetab_StartTime1"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@timetab_StartTime2", System.Data.SqlDbType.DateTime, 8, "timetab_StartTime2"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@timetab_StartTime3", System.Data.SqlDbType.DateTime, 8, "timetab_StartTime3"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@timetab_StartTime4", System.Data.SqlDbType.DateTime, 8, "timetab_StartTime4"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@timetab_StartTime5", System.Data.SqlDbType.DateTime, 8, "timetab_StartTime5"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@timetab_StartTime6", System.Data.SqlDbType.DateTime, 8, "timetab_StartTime6"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@timetab_StartTime7", System.Data.SqlDbType.DateTime, 8, "timetab_StartTime7"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@timetab_EndTime1", System.Data.SqlDbType.DateTime, 8, "timetab_EndTime1"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@timetab_EndTime2", System.Data.SqlDbType.DateTime, 8, "timetab_EndTime2"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@timetab_EndTime3", System.Data.SqlDbType.DateTime, 8, "timetab_EndTime3"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@timetab_EndTime4", System.Data.SqlDbType.DateTime, 8, "timetab_EndTime4"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@timetab_EndTime5", System.Data.SqlDbType.DateTime, 8, "timetab_EndTime5"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@timetab_EndTime6", System.Data.SqlDbType.DateTime, 8, "timetab_EndTime6"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@timetab_EndTime7", System.Data.SqlDbType.DateTime, 8, "timetab_EndTime7"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@timetab_workstatus_UniId1", System.Data.SqlDbType.Int, 4, "timetab_workstatus_UniId1"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@timetab_workstatus_UniId2", System.Data.SqlDbType.Int, 4, "timetab_workstatus_UniId2"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@timetab_workstatus_UniId3", System.Data.SqlDbType.Int, 4, "timetab_workstatus_UniId3"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@timetab_workstatus_UniId4", System.Data.SqlDbType.Int, 4, "timetab_workstatus_UniId4"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@timetab_workstatus_UniId5", System.Data.SqlDbType.Int, 4, "timetab_workstatus_UniId5"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@timetab_workstatus_UniId6", System.Data.SqlDbType.Int, 4, "timetab_workstatus_UniId6"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@timetab_workstatus_UniId7", System.Data.SqlDbType.Int, 4, "timetab_workstatus_UniId7"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@timetab_PrePost", System.Data.SqlDbType.Bit, 1, "timetab_PrePost"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@timetab_RegDate", System.Data.SqlDbType.DateTime, 8, "timetab_RegDate"))
        '
        'SqlSelectCommand1
        '
        Me.SqlSelectCommand1.CommandText = "[istTimeTableSP_Select]"
        Me.SqlSelectCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlSelectCommand1.Connection = Me.Connection
        Me.SqlSelectCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlSelectCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@MaxRowsInPage", System.Data.SqlDbType.Int, 4))
        Me.SqlSelectCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@CurrentPage", System.Data.SqlDbType.Int, 4))
        Me.SqlSelectCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Filter", System.Data.SqlDbType.NVarChar, 1000))
        '
        'SqlUpdateCommand1
        '
        Me.SqlUpdateCommand1.CommandText = "[istTimeTableSP_Update]"
        Me.SqlUpdateCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlUpdateCommand1.Connection = Me.Connection
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@timetab_SysActive", System.Data.SqlDbType.Bit, 1, "timetab_SysActive"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@timetab_user_TechId", System.Data.SqlDbType.Int, 4, "timetab_user_TechId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@timetab_WeekOfYear", System.Data.SqlDbType.Int, 4, "timetab_WeekOfYear"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@timetab_Date", System.Data.SqlDbType.DateTime, 8, "timetab_Date"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@timetab_StartTime1", System.Data.SqlDbType.DateTime, 8, "timetab_StartTime1"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@timetab_StartTime2", System.Data.SqlDbType.DateTime, 8, "timetab_StartTime2"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@timetab_StartTime3", System.Data.SqlDbType.DateTime, 8, "timetab_StartTime3"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@timetab_StartTime4", System.Data.SqlDbType.DateTime, 8, "timetab_StartTime4"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@timetab_StartTime5", System.Data.SqlDbType.DateTime, 8, "timetab_StartTime5"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@timetab_StartTime6", System.Data.SqlDbType.DateTime, 8, "timetab_StartTime6"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@timetab_StartTime7", System.Data.SqlDbType.DateTime, 8, "timetab_StartTime7"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@timetab_EndTime1", System.Data.SqlDbType.DateTime, 8, "timetab_EndTime1"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@timetab_EndTime2", System.Data.SqlDbType.DateTime, 8, "timetab_EndTime2"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@timetab_EndTime3", System.Data.SqlDbType.DateTime, 8, "timetab_EndTime3"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@timetab_EndTime4", System.Data.SqlDbType.DateTime, 8, "timetab_EndTime4"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@timetab_EndTime5", System.Data.SqlDbType.DateTime, 8, "timetab_EndTime5"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@timetab_EndTime6", System.Data.SqlDbType.DateTime, 8, "timetab_EndTime6"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@timetab_EndTime7", System.Data.SqlDbType.DateTime, 8, "timetab_EndTime7"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@timetab_workstatus_UniId1", System.Data.SqlDbType.Int, 4, "timetab_workstatus_UniId1"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@timetab_workstatus_UniId2", System.Data.SqlDbType.Int, 4, "timetab_workstatus_UniId2"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@timetab_workstatus_UniId3", System.Data.SqlDbType.Int, 4, "timetab_workstatus_UniId3"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@timetab_workstatus_UniId4", System.Data.SqlDbType.Int, 4, "timetab_workstatus_UniId4"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@timetab_workstatus_UniId5", System.Data.SqlDbType.Int, 4, "timetab_workstatus_UniId5"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@timetab_workstatus_UniId6", System.Data.SqlDbType.Int, 4, "timetab_workstatus_UniId6"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@timetab_workstatus_UniId7", System.Data.SqlDbType.Int, 4, "timetab_workstatus_UniId7"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@timetab_PrePost", System.Data.SqlDbType.Bit, 1, "timetab_PrePost"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@timetab_RegDate", System.Data.SqlDbType.DateTime, 8, "timetab_RegDate"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_timetab_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "timetab_UniId", System.Data.DataRowVersion.Original, Nothing))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@timetab_UniId", System.Data.SqlDbType.Int, 4, "timetab_UniId"))
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "office_Name"))
        Me.TextBox2.Enabled = False
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(96, 32)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(216, 20)
        Me.TextBox2.TabIndex = 182
        Me.TextBox2.Tag = ""
        Me.TextBox2.Text = ""
        '
        'daldelorTimeTable
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(450, 335)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.MonthGB)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.timetab_Date)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.timetabe_RegDate)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Label1)
        Me.Log = True
        Me.LogFields = "timetab_Date, timetab_PrePost"
        Me.Name = "daldelorTimeTable"
        Me.TableStartPosition = CaltaVik.Enums.StartPositions.AfterID
        Me.Text = "Jelenlét/Beosztás"
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.ComboBox1, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.Label3, 0)
        Me.Controls.SetChildIndex(Me.timetabe_RegDate, 0)
        Me.Controls.SetChildIndex(Me.Label4, 0)
        Me.Controls.SetChildIndex(Me.timetab_Date, 0)
        Me.Controls.SetChildIndex(Me.TextBox1, 0)
        Me.Controls.SetChildIndex(Me.Label5, 0)
        Me.Controls.SetChildIndex(Me.MonthGB, 0)
        Me.Controls.SetChildIndex(Me.TextBox2, 0)
        CType(Me.ParentView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TimeTableDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.timetabe_RegDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.timetab_Date, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WorkStatusView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fr_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.to_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.to_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fr_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WorkStatusView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.to_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fr_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WorkStatusView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.to_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fr_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WorkStatusView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.to_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fr_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WorkStatusView5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.to_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fr_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WorkStatusView6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.to_7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fr_7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WorkStatusView7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MonthGB.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
