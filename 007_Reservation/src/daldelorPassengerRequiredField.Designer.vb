Partial Class daldelorPassengerRequiredField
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

    Friend WithEvents PassengerRequiredFieldDS As Reservation.PassengerRequiredFieldDS
    Friend WithEvents PassengerRequiredFieldDA As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents PassengerRequiredFieldList As System.Windows.Forms.CheckedListBox

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(daldelorPassengerRequiredField))
        Me.PassengerRequiredFieldList = New System.Windows.Forms.CheckedListBox
        Me.PassengerRequiredFieldDS = New Reservation.PassengerRequiredFieldDS
        Me.PassengerRequiredFieldDA = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlDeleteCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlInsertCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlSelectCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand1 = New System.Data.SqlClient.SqlCommand
        CType(Me.ParentView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PassengerRequiredFieldDS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ImageList
        '
        Me.ImageList.ImageStream = CType(resources.GetObject("ImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        '
        'ParentView
        '
        Me.ParentView.Table = Me.PassengerRequiredFieldDS.istPassengerRequiredField
        '
        'PassengerRequiredFieldList
        '
        Me.PassengerRequiredFieldList.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.PassengerRequiredFieldList.CheckOnClick = True
        Me.PassengerRequiredFieldList.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.PassengerRequiredFieldList.Location = New System.Drawing.Point(8, 8)
        Me.PassengerRequiredFieldList.Name = "PassengerRequiredFieldList"
        Me.PassengerRequiredFieldList.Size = New System.Drawing.Size(264, 274)
        Me.PassengerRequiredFieldList.TabIndex = 0
        Me.PassengerRequiredFieldList.Tag = "INPUT"
        '
        'PassengerRequiredFieldDS
        '
        Me.PassengerRequiredFieldDS.DataSetName = "PassengerRequiredFieldDS"
        Me.PassengerRequiredFieldDS.Locale = New System.Globalization.CultureInfo("hu-HU")
        '
        'PassengerRequiredFieldDA
        '
        Me.PassengerRequiredFieldDA.DeleteCommand = Me.SqlDeleteCommand1
        Me.PassengerRequiredFieldDA.InsertCommand = Me.SqlInsertCommand1
        Me.PassengerRequiredFieldDA.SelectCommand = Me.SqlSelectCommand1
        Me.PassengerRequiredFieldDA.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "istPassengerRequiredField", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("passreqfield_UniId", "passreqfield_UniId"), New System.Data.Common.DataColumnMapping("passreqfield_SysActive", "passreqfield_SysActive"), New System.Data.Common.DataColumnMapping("passreqfield_Name", "passreqfield_Name"), New System.Data.Common.DataColumnMapping("passreqfield_Value", "passreqfield_Value")})})
        Me.PassengerRequiredFieldDA.UpdateCommand = Me.SqlUpdateCommand1
        '
        'SqlDeleteCommand1
        '
        Me.SqlDeleteCommand1.CommandText = "[istPassengerRequiredFieldSP_Delete]"
        Me.SqlDeleteCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlDeleteCommand1.Connection = Me.Connection
        Me.SqlDeleteCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlDeleteCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_passreqfield_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "passreqfield_UniId", System.Data.DataRowVersion.Original, Nothing))
        '
        'SqlInsertCommand1
        '
        Me.SqlInsertCommand1.CommandText = "[istPassengerRequiredFieldSP_Insert]"
        Me.SqlInsertCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlInsertCommand1.Connection = Me.Connection
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@passreqfield_SysActive", System.Data.SqlDbType.Bit, 1, "passreqfield_SysActive"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@passreqfield_Name", System.Data.SqlDbType.VarChar, 50, "passreqfield_Name"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@passreqfield_Value", System.Data.SqlDbType.Bit, 1, "passreqfield_Value"))
        '
        'SqlSelectCommand1
        '
        Me.SqlSelectCommand1.CommandText = "[istPassengerRequiredFieldSP_Select]"
        Me.SqlSelectCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlSelectCommand1.Connection = Me.Connection
        Me.SqlSelectCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        '
        'SqlUpdateCommand1
        '
        Me.SqlUpdateCommand1.CommandText = "[istPassengerRequiredFieldSP_Update]"
        Me.SqlUpdateCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlUpdateCommand1.Connection = Me.Connection
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@passreqfield_SysActive", System.Data.SqlDbType.Bit, 1, "passreqfield_SysActive"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@passreqfield_Name", System.Data.SqlDbType.VarChar, 50, "passreqfield_Name"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@passreqfield_Value", System.Data.SqlDbType.Bit, 1, "passreqfield_Value"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_passreqfield_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "passreqfield_UniId", System.Data.DataRowVersion.Original, Nothing))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@passreqfield_UniId", System.Data.SqlDbType.Int, 4, "passreqfield_UniId"))
        '
        'daldelorPassengerRequiredField
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(280, 288)
        Me.Controls.Add(Me.PassengerRequiredFieldList)
        Me.Name = "daldelorPassengerRequiredField"
        Me.Text = "daldelorPassengerRequiredField"
        CType(Me.ParentView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PassengerRequiredFieldDS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
