<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class daldelorClientRequiredField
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

    Friend WithEvents ClientRequiredFieldDS As Reservation.ClientRequiredFieldDS
    Friend WithEvents ClientRequiredFieldDA As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlInsertCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents ClientRequiredFieldList As System.Windows.Forms.CheckedListBox
    Friend WithEvents ClientRequiredFieldDS1 As Reservation.ClientRequiredFieldDS
    Friend WithEvents SqlUpdateCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlSelectCommand1 As System.Data.SqlClient.SqlCommand

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(daldelorClientRequiredField))
        Me.ClientRequiredFieldList = New System.Windows.Forms.CheckedListBox()
        Me.ClientRequiredFieldDA = New System.Data.SqlClient.SqlDataAdapter()
        Me.SqlDeleteCommand1 = New System.Data.SqlClient.SqlCommand()
        Me.SqlInsertCommand1 = New System.Data.SqlClient.SqlCommand()
        Me.SqlSelectCommand1 = New System.Data.SqlClient.SqlCommand()
        Me.SqlUpdateCommand1 = New System.Data.SqlClient.SqlCommand()
        Me.ClientRequiredFieldDS1 = New Reservation.ClientRequiredFieldDS()
        CType(Me.ParentView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClientRequiredFieldDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ParentView
        '
        Me.ParentView.AllowDelete = False
        Me.ParentView.AllowNew = False
        Me.ParentView.Table = Me.ClientRequiredFieldDS1.istClientRequiredField
        '
        'ImageList
        '
        Me.ImageList.ImageStream = CType(resources.GetObject("ImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        '
        'ClientRequiredFieldList
        '
        Me.ClientRequiredFieldList.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.ClientRequiredFieldList.CheckOnClick = True
        Me.ClientRequiredFieldList.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ClientRequiredFieldList.Location = New System.Drawing.Point(8, 8)
        Me.ClientRequiredFieldList.Name = "ClientRequiredFieldList"
        Me.ClientRequiredFieldList.Size = New System.Drawing.Size(264, 274)
        Me.ClientRequiredFieldList.TabIndex = 0
        Me.ClientRequiredFieldList.Tag = "INPUT"
        '
        'ClientRequiredFieldDA
        '
        Me.ClientRequiredFieldDA.DeleteCommand = Me.SqlDeleteCommand1
        Me.ClientRequiredFieldDA.InsertCommand = Me.SqlInsertCommand1
        Me.ClientRequiredFieldDA.SelectCommand = Me.SqlSelectCommand1
        Me.ClientRequiredFieldDA.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "istClientRequiredFieldSP_Select", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("clientreqfield_UniId", "clientreqfield_UniId"), New System.Data.Common.DataColumnMapping("clientreqfield_SysActive", "clientreqfield_SysActive"), New System.Data.Common.DataColumnMapping("clientreqfield_Name", "clientreqfield_Name"), New System.Data.Common.DataColumnMapping("clientreqfield_Value", "clientreqfield_Value")})})
        Me.ClientRequiredFieldDA.UpdateCommand = Me.SqlUpdateCommand1
        '
        'SqlDeleteCommand1
        '
        Me.SqlDeleteCommand1.CommandText = "[istClientRequiredFieldSP_Delete]"
        Me.SqlDeleteCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlDeleteCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, 0, 0, "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlDeleteCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_clientreqfield_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, 0, 0, "", System.Data.DataRowVersion.Original, Nothing))
        Me.SqlDeleteCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_clientreqfield_Name", System.Data.SqlDbType.NVarChar, 50, System.Data.ParameterDirection.Input, False, 0, 0, "", System.Data.DataRowVersion.Original, Nothing))
        Me.SqlDeleteCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_clientreqfield_SysActive", System.Data.SqlDbType.Bit, 1, System.Data.ParameterDirection.Input, False, 0, 0, "", System.Data.DataRowVersion.Original, Nothing))
        Me.SqlDeleteCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_clientreqfield_Value", System.Data.SqlDbType.Bit, 1, System.Data.ParameterDirection.Input, False, 0, 0, "", System.Data.DataRowVersion.Original, Nothing))
        '
        'SqlInsertCommand1
        '
        Me.SqlInsertCommand1.CommandText = "[istClientRequiredFieldSP_Insert]"
        Me.SqlInsertCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, 0, 0, "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@clientreqfield_SysActive", System.Data.SqlDbType.Bit, 1, "clientreqfield_SysActive"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@clientreqfield_Name", System.Data.SqlDbType.NVarChar, 50, "clientreqfield_Name"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@clientreqfield_Value", System.Data.SqlDbType.Bit, 1, "clientreqfield_Value"))
        '
        'SqlSelectCommand1
        '
        Me.SqlSelectCommand1.CommandText = "[istClientRequiredFieldSP_Select]"
        Me.SqlSelectCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlSelectCommand1.Connection = Me.Connection
        Me.SqlSelectCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, 0, 0, "", System.Data.DataRowVersion.Current, Nothing))
        '
        'SqlUpdateCommand1
        '
        Me.SqlUpdateCommand1.CommandText = "[istClientRequiredFieldSP_Update]"
        Me.SqlUpdateCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlUpdateCommand1.Connection = Me.Connection
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, 0, 0, "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@clientreqfield_SysActive", System.Data.SqlDbType.Bit, 1, "clientreqfield_SysActive"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@clientreqfield_Name", System.Data.SqlDbType.NVarChar, 50, "clientreqfield_Name"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@clientreqfield_Value", System.Data.SqlDbType.Bit, 1, "clientreqfield_Value"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_clientreqfield_UniId", System.Data.SqlDbType.Int, 4, "clientreqfield_UniId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@clientreqfield_UniId", System.Data.SqlDbType.Int, 4, "clientreqfield_UniId"))
        '
        'ClientRequiredFieldDS1
        '
        Me.ClientRequiredFieldDS1.DataSetName = "ClientRequiredFieldDS"
        Me.ClientRequiredFieldDS1.Locale = New System.Globalization.CultureInfo("hu-HU")
        '
        'daldelorClientRequiredField
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(280, 288)
        Me.Controls.Add(Me.ClientRequiredFieldList)
        Me.Name = "daldelorClientRequiredField"
        Me.Text = "daldelorClientRequiredField"
        Me.Controls.SetChildIndex(Me.ClientRequiredFieldList, 0)
        CType(Me.ParentView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClientRequiredFieldDS1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
