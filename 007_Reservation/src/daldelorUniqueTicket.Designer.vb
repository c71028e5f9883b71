Partial Class daldelorUniqueTicket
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

    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents SqlSelectCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents UniqueTicketDA As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents UniqueTicketDS1 As Reservation.UniqueTicketDS
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents uniticket_LeaveMeetingTime As C1.Win.C1Input.C1DateEdit
    Friend WithEvents uniticket_LeaveTime As C1.Win.C1Input.C1DateEdit
    Friend WithEvents uniticket_ReturnTime As C1.Win.C1Input.C1DateEdit
    Friend WithEvents uniticket_ReturnMeetingTime As C1.Win.C1Input.C1DateEdit
    Friend WithEvents res_PositionNumber As System.Windows.Forms.TextBox
    Friend WithEvents res_DateFrom As C1.Win.C1Input.C1DateEdit
    Friend WithEvents res_DateTo As C1.Win.C1Input.C1DateEdit
    Friend WithEvents res_Adult As C1.Win.C1Input.C1NumericEdit
    Friend WithEvents res_Child As C1.Win.C1Input.C1NumericEdit
    Friend WithEvents res_Infant As C1.Win.C1Input.C1NumericEdit
    Friend WithEvents PassangerListBox As System.Windows.Forms.ListBox
    Friend WithEvents uniticket_Destination As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents uniticket_ReturnDate As C1.Win.C1Input.C1DateEdit
    Friend WithEvents LeaveTransStationView As System.Data.DataView
    Friend WithEvents ReturnTransStationView As System.Data.DataView
    Friend WithEvents uniticket_leave_transstation_UniId As System.Windows.Forms.ComboBox
    Friend WithEvents uniticket_return_transstation_UniId As System.Windows.Forms.ComboBox
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.   
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(daldelorUniqueTicket))
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.res_PositionNumber = New System.Windows.Forms.TextBox
        Me.uniticket_Destination = New System.Windows.Forms.TextBox
        Me.res_DateFrom = New C1.Win.C1Input.C1DateEdit
        Me.Label4 = New System.Windows.Forms.Label
        Me.res_DateTo = New C1.Win.C1Input.C1DateEdit
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.uniticket_LeaveMeetingTime = New C1.Win.C1Input.C1DateEdit
        Me.Label7 = New System.Windows.Forms.Label
        Me.uniticket_LeaveTime = New C1.Win.C1Input.C1DateEdit
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.uniticket_ReturnTime = New C1.Win.C1Input.C1DateEdit
        Me.Label10 = New System.Windows.Forms.Label
        Me.uniticket_ReturnMeetingTime = New C1.Win.C1Input.C1DateEdit
        Me.Label11 = New System.Windows.Forms.Label
        Me.PassangerListBox = New System.Windows.Forms.ListBox
        Me.UniqueTicketDA = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlDeleteCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlSelectCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand1 = New System.Data.SqlClient.SqlCommand
        Me.UniqueTicketDS1 = New Reservation.UniqueTicketDS
        Me.Label12 = New System.Windows.Forms.Label
        Me.res_Adult = New C1.Win.C1Input.C1NumericEdit
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.res_Child = New C1.Win.C1Input.C1NumericEdit
        Me.res_Infant = New C1.Win.C1Input.C1NumericEdit
        Me.Label15 = New System.Windows.Forms.Label
        Me.uniticket_ReturnDate = New C1.Win.C1Input.C1DateEdit
        Me.uniticket_leave_transstation_UniId = New System.Windows.Forms.ComboBox
        Me.LeaveTransStationView = New System.Data.DataView
        Me.ReturnTransStationView = New System.Data.DataView
        Me.uniticket_return_transstation_UniId = New System.Windows.Forms.ComboBox
        CType(Me.ParentView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.res_DateFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.res_DateTo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uniticket_LeaveMeetingTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uniticket_LeaveTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uniticket_ReturnTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uniticket_ReturnMeetingTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UniqueTicketDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.res_Adult, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.res_Child, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.res_Infant, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uniticket_ReturnDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LeaveTransStationView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReturnTransStationView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ImageList
        '
        Me.ImageList.ImageStream = CType(resources.GetObject("ImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        '
        'ParentView
        '
        Me.ParentView.Table = Me.UniqueTicketDS1.istUniqueTicket
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(144, 16)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Pozíciószám:"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(8, 35)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(144, 16)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Úticél:"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(8, 59)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(144, 16)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Indulás:"
        '
        'res_PositionNumber
        '
        Me.res_PositionNumber.BackColor = System.Drawing.Color.LightYellow
        Me.res_PositionNumber.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "res_PositionNumber"))
        Me.res_PositionNumber.Enabled = False
        Me.res_PositionNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.res_PositionNumber.Location = New System.Drawing.Point(112, 8)
        Me.res_PositionNumber.MaxLength = 30
        Me.res_PositionNumber.Name = "res_PositionNumber"
        Me.res_PositionNumber.Size = New System.Drawing.Size(320, 20)
        Me.res_PositionNumber.TabIndex = 1
        Me.res_PositionNumber.Tag = ""
        Me.res_PositionNumber.Text = "res_PositionNumber"
        '
        'uniticket_Destination
        '
        Me.uniticket_Destination.BackColor = System.Drawing.Color.LightYellow
        Me.uniticket_Destination.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "uniticket_Destination"))
        Me.uniticket_Destination.Enabled = False
        Me.uniticket_Destination.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.uniticket_Destination.Location = New System.Drawing.Point(112, 32)
        Me.uniticket_Destination.MaxLength = 50
        Me.uniticket_Destination.Name = "uniticket_Destination"
        Me.uniticket_Destination.Size = New System.Drawing.Size(320, 20)
        Me.uniticket_Destination.TabIndex = 2
        Me.uniticket_Destination.Tag = "INPUT"
        Me.uniticket_Destination.Text = "uniticket_Destination"
        '
        'res_DateFrom
        '
        Me.res_DateFrom.BackColor = System.Drawing.Color.LightYellow
        Me.res_DateFrom.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParentView, "res_DateFrom"))
        Me.res_DateFrom.Enabled = False
        Me.res_DateFrom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.res_DateFrom.FormatType = C1.Win.C1Input.FormatTypeEnum.ShortDate
        Me.res_DateFrom.Location = New System.Drawing.Point(112, 56)
        Me.res_DateFrom.Name = "res_DateFrom"
        Me.res_DateFrom.Size = New System.Drawing.Size(96, 20)
        Me.res_DateFrom.TabIndex = 3
        Me.res_DateFrom.Tag = Nothing
        Me.res_DateFrom.VisibleButtons = CType((C1.Win.C1Input.DropDownControlButtonFlags.DropDown Or C1.Win.C1Input.DropDownControlButtonFlags.None), C1.Win.C1Input.DropDownControlButtonFlags)
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(256, 59)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(144, 16)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Visszaérkezés:"
        '
        'res_DateTo
        '
        Me.res_DateTo.BackColor = System.Drawing.Color.LightYellow
        Me.res_DateTo.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParentView, "res_DateTo"))
        Me.res_DateTo.Enabled = False
        Me.res_DateTo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.res_DateTo.FormatType = C1.Win.C1Input.FormatTypeEnum.ShortDate
        Me.res_DateTo.Location = New System.Drawing.Point(336, 56)
        Me.res_DateTo.Name = "res_DateTo"
        Me.res_DateTo.Size = New System.Drawing.Size(96, 20)
        Me.res_DateTo.TabIndex = 4
        Me.res_DateTo.Tag = Nothing
        Me.res_DateTo.VisibleButtons = CType((C1.Win.C1Input.DropDownControlButtonFlags.DropDown Or C1.Win.C1Input.DropDownControlButtonFlags.None), C1.Win.C1Input.DropDownControlButtonFlags)
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(8, 83)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(144, 16)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Találkozás helye:"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(112, 107)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(144, 16)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "Találkozás:"
        '
        'uniticket_LeaveMeetingTime
        '
        Me.uniticket_LeaveMeetingTime.BackColor = System.Drawing.Color.LightYellow
        Me.uniticket_LeaveMeetingTime.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParentView, "uniticket_LeaveMeetingTime"))
        Me.uniticket_LeaveMeetingTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.uniticket_LeaveMeetingTime.FormatType = C1.Win.C1Input.FormatTypeEnum.ShortTime
        Me.uniticket_LeaveMeetingTime.Location = New System.Drawing.Point(184, 104)
        Me.uniticket_LeaveMeetingTime.Name = "uniticket_LeaveMeetingTime"
        Me.uniticket_LeaveMeetingTime.Size = New System.Drawing.Size(80, 20)
        Me.uniticket_LeaveMeetingTime.TabIndex = 6
        Me.uniticket_LeaveMeetingTime.Tag = "INPUT"
        Me.uniticket_LeaveMeetingTime.VisibleButtons = CType((C1.Win.C1Input.DropDownControlButtonFlags.DropDown Or C1.Win.C1Input.DropDownControlButtonFlags.None), C1.Win.C1Input.DropDownControlButtonFlags)
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(288, 107)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(96, 16)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "Indulás:"
        '
        'uniticket_LeaveTime
        '
        Me.uniticket_LeaveTime.BackColor = System.Drawing.Color.LightYellow
        Me.uniticket_LeaveTime.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParentView, "uniticket_LeaveTime"))
        Me.uniticket_LeaveTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.uniticket_LeaveTime.FormatType = C1.Win.C1Input.FormatTypeEnum.ShortTime
        Me.uniticket_LeaveTime.Location = New System.Drawing.Point(352, 104)
        Me.uniticket_LeaveTime.Name = "uniticket_LeaveTime"
        Me.uniticket_LeaveTime.Size = New System.Drawing.Size(80, 20)
        Me.uniticket_LeaveTime.TabIndex = 7
        Me.uniticket_LeaveTime.Tag = "INPUT"
        Me.uniticket_LeaveTime.VisibleButtons = CType((C1.Win.C1Input.DropDownControlButtonFlags.DropDown Or C1.Win.C1Input.DropDownControlButtonFlags.None), C1.Win.C1Input.DropDownControlButtonFlags)
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(8, 131)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(144, 16)
        Me.Label8.TabIndex = 15
        Me.Label8.Text = "Visszaindulás helye:"
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(112, 179)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(144, 16)
        Me.Label9.TabIndex = 17
        Me.Label9.Text = "Találkozás:"
        '
        'uniticket_ReturnTime
        '
        Me.uniticket_ReturnTime.BackColor = System.Drawing.Color.LightYellow
        Me.uniticket_ReturnTime.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParentView, "uniticket_ReturnTime"))
        Me.uniticket_ReturnTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.uniticket_ReturnTime.FormatType = C1.Win.C1Input.FormatTypeEnum.ShortTime
        Me.uniticket_ReturnTime.Location = New System.Drawing.Point(352, 176)
        Me.uniticket_ReturnTime.Name = "uniticket_ReturnTime"
        Me.uniticket_ReturnTime.Size = New System.Drawing.Size(80, 20)
        Me.uniticket_ReturnTime.TabIndex = 11
        Me.uniticket_ReturnTime.Tag = "INPUT"
        Me.uniticket_ReturnTime.VisibleButtons = CType((C1.Win.C1Input.DropDownControlButtonFlags.DropDown Or C1.Win.C1Input.DropDownControlButtonFlags.None), C1.Win.C1Input.DropDownControlButtonFlags)
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(288, 179)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(96, 16)
        Me.Label10.TabIndex = 19
        Me.Label10.Text = "Indulás:"
        '
        'uniticket_ReturnMeetingTime
        '
        Me.uniticket_ReturnMeetingTime.BackColor = System.Drawing.Color.LightYellow
        Me.uniticket_ReturnMeetingTime.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParentView, "uniticket_ReturnMeetingTime"))
        Me.uniticket_ReturnMeetingTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.uniticket_ReturnMeetingTime.FormatType = C1.Win.C1Input.FormatTypeEnum.ShortTime
        Me.uniticket_ReturnMeetingTime.Location = New System.Drawing.Point(184, 176)
        Me.uniticket_ReturnMeetingTime.Name = "uniticket_ReturnMeetingTime"
        Me.uniticket_ReturnMeetingTime.Size = New System.Drawing.Size(80, 20)
        Me.uniticket_ReturnMeetingTime.TabIndex = 10
        Me.uniticket_ReturnMeetingTime.Tag = "INPUT"
        Me.uniticket_ReturnMeetingTime.VisibleButtons = CType((C1.Win.C1Input.DropDownControlButtonFlags.DropDown Or C1.Win.C1Input.DropDownControlButtonFlags.None), C1.Win.C1Input.DropDownControlButtonFlags)
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(8, 203)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(136, 16)
        Me.Label11.TabIndex = 21
        Me.Label11.Text = "Utasok:"
        '
        'PassangerListBox
        '
        Me.PassangerListBox.BackColor = System.Drawing.Color.LightYellow
        Me.PassangerListBox.Enabled = False
        Me.PassangerListBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.PassangerListBox.Location = New System.Drawing.Point(112, 200)
        Me.PassangerListBox.Name = "PassangerListBox"
        Me.PassangerListBox.Size = New System.Drawing.Size(320, 121)
        Me.PassangerListBox.TabIndex = 12
        '
        'UniqueTicketDA
        '
        Me.UniqueTicketDA.DeleteCommand = Me.SqlDeleteCommand1
        Me.UniqueTicketDA.SelectCommand = Me.SqlSelectCommand1
        Me.UniqueTicketDA.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "istUniqueTicket", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("uniticket_UniId", "uniticket_UniId"), New System.Data.Common.DataColumnMapping("uniticket_PositionNumber", "uniticket_PositionNumber"), New System.Data.Common.DataColumnMapping("uniticket_Destination", "uniticket_Destination"), New System.Data.Common.DataColumnMapping("uniticket_Departure", "uniticket_Departure"), New System.Data.Common.DataColumnMapping("uniticket_Arrival", "uniticket_Arrival"), New System.Data.Common.DataColumnMapping("uniticket_LeavePoint", "uniticket_LeavePoint"), New System.Data.Common.DataColumnMapping("uniticket_LeaveMeetingTime", "uniticket_LeaveMeetingTime"), New System.Data.Common.DataColumnMapping("uniticket_LeaveTime", "uniticket_LeaveTime"), New System.Data.Common.DataColumnMapping("uniticket_ReturnPoint", "uniticket_ReturnPoint"), New System.Data.Common.DataColumnMapping("uniticket_ReturnMeetingTime", "uniticket_ReturnMeetingTime"), New System.Data.Common.DataColumnMapping("uniticket_ReturnTime", "uniticket_ReturnTime"), New System.Data.Common.DataColumnMapping("uniticket_Adult", "uniticket_Adult"), New System.Data.Common.DataColumnMapping("uniticket_Child", "uniticket_Child"), New System.Data.Common.DataColumnMapping("uniticket_Infant", "uniticket_Infant")})})
        Me.UniqueTicketDA.UpdateCommand = Me.SqlUpdateCommand1
        '
        'SqlDeleteCommand1
        '
        Me.SqlDeleteCommand1.CommandText = "[istUniqueTicketSP_Delete]"
        Me.SqlDeleteCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlDeleteCommand1.Connection = Me.Connection
        Me.SqlDeleteCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlDeleteCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_uniticket_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "uniticket_UniId", System.Data.DataRowVersion.Original, Nothing))
        '
        'SqlSelectCommand1
        '
        Me.SqlSelectCommand1.CommandText = "[istUniqueTicketSP_Select]"
        Me.SqlSelectCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlSelectCommand1.Connection = Me.Connection
        Me.SqlSelectCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlSelectCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@need_filter", System.Data.SqlDbType.Bit, 1))
        '
        'SqlUpdateCommand1
        '
        Me.SqlUpdateCommand1.CommandText = "[istUniqueTicketSP_Update]"
        Me.SqlUpdateCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlUpdateCommand1.Connection = Me.Connection
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@uniticket_res_TechId", System.Data.SqlDbType.Int, 4, "uniticket_res_TechId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@uniticket_leave_transstation_UniId", System.Data.SqlDbType.Int, 4, "uniticket_leave_transstation_UniId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@uniticket_LeaveMeetingTime", System.Data.SqlDbType.DateTime, 4, "uniticket_LeaveMeetingTime"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@uniticket_LeaveTime", System.Data.SqlDbType.DateTime, 4, "uniticket_LeaveTime"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@uniticket_return_transstation_UniId", System.Data.SqlDbType.Int, 4, "uniticket_return_transstation_UniId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@uniticket_ReturnMeetingTime", System.Data.SqlDbType.DateTime, 4, "uniticket_ReturnMeetingTime"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@uniticket_ReturnTime", System.Data.SqlDbType.DateTime, 4, "uniticket_ReturnTime"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@uniticket_Destination", System.Data.SqlDbType.NVarChar, 50, "uniticket_Destination"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_uniticket_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "uniticket_UniId", System.Data.DataRowVersion.Original, Nothing))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@uniticket_UniId", System.Data.SqlDbType.Int, 4, "uniticket_UniId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@uniticket_ReturnDate", System.Data.SqlDbType.DateTime, 8, "uniticket_ReturnDate"))
        '
        'UniqueTicketDS1
        '
        Me.UniqueTicketDS1.DataSetName = "UniqueTicketDS"
        Me.UniqueTicketDS1.Locale = New System.Globalization.CultureInfo("hu-HU")
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(112, 331)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(56, 16)
        Me.Label12.TabIndex = 23
        Me.Label12.Text = "Felnőtt:"
        '
        'res_Adult
        '
        Me.res_Adult.BackColor = System.Drawing.Color.LightYellow
        Me.res_Adult.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParentView, "res_Adult"))
        Me.res_Adult.DataType = GetType(Short)
        Me.res_Adult.Enabled = False
        Me.res_Adult.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.res_Adult.Location = New System.Drawing.Point(168, 328)
        Me.res_Adult.Name = "res_Adult"
        Me.res_Adult.PostValidation.Intervals.AddRange(New C1.Win.C1Input.ValueInterval() {New C1.Win.C1Input.ValueInterval(1L, Nothing, True, True)})
        Me.res_Adult.Size = New System.Drawing.Size(32, 20)
        Me.res_Adult.TabIndex = 13
        Me.res_Adult.Tag = Nothing
        Me.res_Adult.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.res_Adult.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.None
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(224, 331)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(64, 16)
        Me.Label13.TabIndex = 25
        Me.Label13.Text = "Gyerek:"
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(344, 331)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(64, 16)
        Me.Label14.TabIndex = 26
        Me.Label14.Text = "Infant:"
        '
        'res_Child
        '
        Me.res_Child.BackColor = System.Drawing.Color.LightYellow
        Me.res_Child.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParentView, "res_Child"))
        Me.res_Child.DataType = GetType(Short)
        Me.res_Child.Enabled = False
        Me.res_Child.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.res_Child.Location = New System.Drawing.Point(280, 328)
        Me.res_Child.Name = "res_Child"
        Me.res_Child.PostValidation.Intervals.AddRange(New C1.Win.C1Input.ValueInterval() {New C1.Win.C1Input.ValueInterval(1L, Nothing, True, True)})
        Me.res_Child.Size = New System.Drawing.Size(32, 20)
        Me.res_Child.TabIndex = 14
        Me.res_Child.Tag = Nothing
        Me.res_Child.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.res_Child.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.None
        '
        'res_Infant
        '
        Me.res_Infant.BackColor = System.Drawing.Color.LightYellow
        Me.res_Infant.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParentView, "res_Infant"))
        Me.res_Infant.DataType = GetType(Short)
        Me.res_Infant.Enabled = False
        Me.res_Infant.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.res_Infant.Location = New System.Drawing.Point(400, 328)
        Me.res_Infant.Name = "res_Infant"
        Me.res_Infant.PostValidation.Intervals.AddRange(New C1.Win.C1Input.ValueInterval() {New C1.Win.C1Input.ValueInterval(1L, Nothing, True, True)})
        Me.res_Infant.Size = New System.Drawing.Size(32, 20)
        Me.res_Infant.TabIndex = 15
        Me.res_Infant.Tag = Nothing
        Me.res_Infant.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.res_Infant.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.None
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(8, 155)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(144, 16)
        Me.Label15.TabIndex = 29
        Me.Label15.Text = "Ideje:"
        '
        'uniticket_ReturnDate
        '
        Me.uniticket_ReturnDate.BackColor = System.Drawing.Color.LightYellow
        Me.uniticket_ReturnDate.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParentView, "uniticket_ReturnDate"))
        Me.uniticket_ReturnDate.Enabled = False
        Me.uniticket_ReturnDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.uniticket_ReturnDate.FormatType = C1.Win.C1Input.FormatTypeEnum.ShortDate
        Me.uniticket_ReturnDate.Location = New System.Drawing.Point(112, 152)
        Me.uniticket_ReturnDate.Name = "uniticket_ReturnDate"
        Me.uniticket_ReturnDate.Size = New System.Drawing.Size(96, 20)
        Me.uniticket_ReturnDate.TabIndex = 9
        Me.uniticket_ReturnDate.Tag = "INPUT"
        Me.uniticket_ReturnDate.VisibleButtons = CType((C1.Win.C1Input.DropDownControlButtonFlags.DropDown Or C1.Win.C1Input.DropDownControlButtonFlags.None), C1.Win.C1Input.DropDownControlButtonFlags)
        '
        'uniticket_leave_transstation_UniId
        '
        Me.uniticket_leave_transstation_UniId.BackColor = System.Drawing.Color.LightYellow
        Me.uniticket_leave_transstation_UniId.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ParentView, "uniticket_leave_transstation_UniId"))
        Me.uniticket_leave_transstation_UniId.DataSource = Me.LeaveTransStationView
        Me.uniticket_leave_transstation_UniId.DisplayMember = "Name"
        Me.uniticket_leave_transstation_UniId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.uniticket_leave_transstation_UniId.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.uniticket_leave_transstation_UniId.Location = New System.Drawing.Point(112, 80)
        Me.uniticket_leave_transstation_UniId.Name = "uniticket_leave_transstation_UniId"
        Me.uniticket_leave_transstation_UniId.Size = New System.Drawing.Size(320, 21)
        Me.uniticket_leave_transstation_UniId.TabIndex = 30
        Me.uniticket_leave_transstation_UniId.Tag = "INPUT"
        Me.uniticket_leave_transstation_UniId.ValueMember = "transstation_UniId"
        '
        'LeaveTransStationView
        '
        Me.LeaveTransStationView.Table = Me.UniqueTicketDS1.istTransportStation
        '
        'ReturnTransStationView
        '
        Me.ReturnTransStationView.Table = Me.UniqueTicketDS1.istTransportStation
        '
        'uniticket_return_transstation_UniId
        '
        Me.uniticket_return_transstation_UniId.BackColor = System.Drawing.Color.LightYellow
        Me.uniticket_return_transstation_UniId.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ParentView, "uniticket_return_transstation_UniId"))
        Me.uniticket_return_transstation_UniId.DataSource = Me.ReturnTransStationView
        Me.uniticket_return_transstation_UniId.DisplayMember = "Name"
        Me.uniticket_return_transstation_UniId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.uniticket_return_transstation_UniId.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.uniticket_return_transstation_UniId.Location = New System.Drawing.Point(112, 128)
        Me.uniticket_return_transstation_UniId.Name = "uniticket_return_transstation_UniId"
        Me.uniticket_return_transstation_UniId.Size = New System.Drawing.Size(320, 21)
        Me.uniticket_return_transstation_UniId.TabIndex = 31
        Me.uniticket_return_transstation_UniId.Tag = "INPUT"
        Me.uniticket_return_transstation_UniId.ValueMember = "transstation_UniId"
        '
        'daldelorUniqueTicket
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(442, 360)
        Me.Controls.Add(Me.uniticket_return_transstation_UniId)
        Me.Controls.Add(Me.uniticket_leave_transstation_UniId)
        Me.Controls.Add(Me.uniticket_ReturnDate)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.res_Infant)
        Me.Controls.Add(Me.res_Child)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.res_Adult)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.PassangerListBox)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.uniticket_ReturnTime)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.uniticket_ReturnMeetingTime)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.uniticket_LeaveTime)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.uniticket_LeaveMeetingTime)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.res_DateTo)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.res_DateFrom)
        Me.Controls.Add(Me.uniticket_Destination)
        Me.Controls.Add(Me.res_PositionNumber)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Name = "daldelorUniqueTicket"
        Me.Text = "Egyedi buszjegyek"
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.Label3, 0)
        Me.Controls.SetChildIndex(Me.res_PositionNumber, 0)
        Me.Controls.SetChildIndex(Me.uniticket_Destination, 0)
        Me.Controls.SetChildIndex(Me.res_DateFrom, 0)
        Me.Controls.SetChildIndex(Me.Label4, 0)
        Me.Controls.SetChildIndex(Me.res_DateTo, 0)
        Me.Controls.SetChildIndex(Me.Label5, 0)
        Me.Controls.SetChildIndex(Me.Label6, 0)
        Me.Controls.SetChildIndex(Me.uniticket_LeaveMeetingTime, 0)
        Me.Controls.SetChildIndex(Me.Label7, 0)
        Me.Controls.SetChildIndex(Me.uniticket_LeaveTime, 0)
        Me.Controls.SetChildIndex(Me.Label8, 0)
        Me.Controls.SetChildIndex(Me.Label9, 0)
        Me.Controls.SetChildIndex(Me.uniticket_ReturnMeetingTime, 0)
        Me.Controls.SetChildIndex(Me.Label10, 0)
        Me.Controls.SetChildIndex(Me.uniticket_ReturnTime, 0)
        Me.Controls.SetChildIndex(Me.Label11, 0)
        Me.Controls.SetChildIndex(Me.PassangerListBox, 0)
        Me.Controls.SetChildIndex(Me.Label12, 0)
        Me.Controls.SetChildIndex(Me.res_Adult, 0)
        Me.Controls.SetChildIndex(Me.Label13, 0)
        Me.Controls.SetChildIndex(Me.Label14, 0)
        Me.Controls.SetChildIndex(Me.res_Child, 0)
        Me.Controls.SetChildIndex(Me.res_Infant, 0)
        Me.Controls.SetChildIndex(Me.Label15, 0)
        Me.Controls.SetChildIndex(Me.uniticket_ReturnDate, 0)
        Me.Controls.SetChildIndex(Me.uniticket_leave_transstation_UniId, 0)
        Me.Controls.SetChildIndex(Me.uniticket_return_transstation_UniId, 0)
        CType(Me.ParentView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.res_DateFrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.res_DateTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uniticket_LeaveMeetingTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uniticket_LeaveTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uniticket_ReturnTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uniticket_ReturnMeetingTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UniqueTicketDS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.res_Adult, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.res_Child, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.res_Infant, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uniticket_ReturnDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LeaveTransStationView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReturnTransStationView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
