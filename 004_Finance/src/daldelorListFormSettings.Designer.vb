Option Strict Off
Option Explicit On 
Partial Class daldelorListFormSettings
#Region "Windows Form Designer generated code "
    Inherits CaltaVik.DataForm
    Public Sub New()
        MyBase.New()

        'A Windows Form-tervezõ által kívánt hívás
        InitializeComponent()

    End Sub
    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ListFormDA As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents ListFormSettingsDS1 As ListFormSettingsDS
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents SqlSelectCommand2 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents ListFormColumnDA As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents ListFormColumnView As System.Data.DataView
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents AvailableColumnsView As System.Data.DataView
    Friend WithEvents VisibleColumnsView As System.Data.DataView
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents AddColumnBTN As System.Windows.Forms.Button
    Friend WithEvents RemoveColumnBTN As System.Windows.Forms.Button
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents DownColumnBTN As System.Windows.Forms.Button
    Friend WithEvents UpColumnBTN As System.Windows.Forms.Button
    Friend WithEvents AvailColumnsListBox As System.Windows.Forms.ListBox
    Friend WithEvents VisibleColumnsListBox As System.Windows.Forms.ListBox
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(daldelorListFormSettings))
        Me.ListFormDA = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlSelectCommand1 = New System.Data.SqlClient.SqlCommand
        Me.ListFormSettingsDS1 = New ListFormSettingsDS
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.ListFormColumnDA = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlSelectCommand2 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand1 = New System.Data.SqlClient.SqlCommand
        Me.ListFormColumnView = New System.Data.DataView
        Me.AvailColumnsListBox = New System.Windows.Forms.ListBox
        Me.AvailableColumnsView = New System.Data.DataView
        Me.Label1 = New System.Windows.Forms.Label
        Me.VisibleColumnsListBox = New System.Windows.Forms.ListBox
        Me.VisibleColumnsView = New System.Data.DataView
        Me.Label2 = New System.Windows.Forms.Label
        Me.AddColumnBTN = New System.Windows.Forms.Button
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.RemoveColumnBTN = New System.Windows.Forms.Button
        Me.DownColumnBTN = New System.Windows.Forms.Button
        Me.UpColumnBTN = New System.Windows.Forms.Button
        CType(Me.ParentView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListFormSettingsDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListFormColumnView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AvailableColumnsView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VisibleColumnsView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ParentView
        '
        Me.ParentView.Table = Me.ListFormSettingsDS1.istListForm
        '
        'ImageList
        '
        Me.ImageList.ImageStream = CType(resources.GetObject("ImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        '
        'ListFormDA
        '
        Me.ListFormDA.SelectCommand = Me.SqlSelectCommand1
        Me.ListFormDA.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "istListForm", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("listform_UniId", "listform_UniId"), New System.Data.Common.DataColumnMapping("listform_Name", "listform_Name")})})
        '
        'SqlSelectCommand1
        '
        Me.SqlSelectCommand1.CommandText = "[istListFormSP_Select]"
        Me.SqlSelectCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlSelectCommand1.Connection = Me.Connection
        Me.SqlSelectCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        '
        'ListFormSettingsDS1
        '
        Me.ListFormSettingsDS1.DataSetName = "ListFormSettingsDS"
        Me.ListFormSettingsDS1.Locale = New System.Globalization.CultureInfo("hu-HU")
        '
        'ListBox1
        '
        Me.ListBox1.BackColor = System.Drawing.Color.LightYellow
        Me.ListBox1.DataSource = Me.ParentView
        Me.ListBox1.DisplayMember = "listform_Name"
        Me.ListBox1.Location = New System.Drawing.Point(8, 8)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(216, 342)
        Me.ListBox1.TabIndex = 1
        Me.ListBox1.Tag = "CONTROL"
        Me.ListBox1.ValueMember = "listform_UniId"
        '
        'ListFormColumnDA
        '
        Me.ListFormColumnDA.SelectCommand = Me.SqlSelectCommand2
        Me.ListFormColumnDA.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "istListFormColumn", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("listformcolumn_UniId", "listformcolumn_UniId"), New System.Data.Common.DataColumnMapping("listformcolumn_listform_UniId", "listformcolumn_listform_UniId"), New System.Data.Common.DataColumnMapping("listformcolumn_Name", "listformcolumn_Name"), New System.Data.Common.DataColumnMapping("listformcolumn_Order", "listformcolumn_Order"), New System.Data.Common.DataColumnMapping("listformcolumn_Visible", "listformcolumn_Visible")})})
        Me.ListFormColumnDA.UpdateCommand = Me.SqlUpdateCommand1
        '
        'SqlSelectCommand2
        '
        Me.SqlSelectCommand2.CommandText = "[istListFormColumnSP_Select]"
        Me.SqlSelectCommand2.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlSelectCommand2.Connection = Me.Connection
        Me.SqlSelectCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlSelectCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@listformcolumn_listform_UniId", System.Data.SqlDbType.Int, 4))
        '
        'SqlUpdateCommand1
        '
        Me.SqlUpdateCommand1.CommandText = "[istListFormColumnSP_Update]"
        Me.SqlUpdateCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlUpdateCommand1.Connection = Me.Connection
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@listformcolumn_listform_UniId", System.Data.SqlDbType.Int, 4, "listformcolumn_listform_UniId"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@listformcolumn_Name", System.Data.SqlDbType.NVarChar, 50, "listformcolumn_Name"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@listformcolumn_Order", System.Data.SqlDbType.Int, 4, "listformcolumn_Order"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@listformcolumn_Visible", System.Data.SqlDbType.Bit, 1, "listformcolumn_Visible"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_listformcolumn_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "listformcolumn_UniId", System.Data.DataRowVersion.Original, Nothing))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@listformcolumn_UniId", System.Data.SqlDbType.Int, 4, "listformcolumn_UniId"))
        '
        'ListFormColumnView
        '
        Me.ListFormColumnView.AllowDelete = False
        Me.ListFormColumnView.AllowNew = False
        Me.ListFormColumnView.Table = Me.ListFormSettingsDS1.istListFormColumn
        '
        'AvailColumnsListBox
        '
        Me.AvailColumnsListBox.BackColor = System.Drawing.Color.LightYellow
        Me.AvailColumnsListBox.DataSource = Me.AvailableColumnsView
        Me.AvailColumnsListBox.DisplayMember = "listformcolumn_Name"
        Me.AvailColumnsListBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.AvailColumnsListBox.Location = New System.Drawing.Point(240, 48)
        Me.AvailColumnsListBox.Name = "AvailColumnsListBox"
        Me.AvailColumnsListBox.Size = New System.Drawing.Size(168, 303)
        Me.AvailColumnsListBox.TabIndex = 2
        Me.AvailColumnsListBox.Tag = "INPUT"
        Me.AvailColumnsListBox.ValueMember = "listformcolumn_UniId"
        '
        'AvailableColumnsView
        '
        Me.AvailableColumnsView.RowFilter = "listformcolumn_Visible=false"
        Me.AvailableColumnsView.Table = Me.ListFormSettingsDS1.istListFormColumn
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(240, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 16)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Elérhető mezők:"
        '
        'VisibleColumnsListBox
        '
        Me.VisibleColumnsListBox.BackColor = System.Drawing.Color.LightYellow
        Me.VisibleColumnsListBox.DataSource = Me.VisibleColumnsView
        Me.VisibleColumnsListBox.DisplayMember = "listformcolumn_Name"
        Me.VisibleColumnsListBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.VisibleColumnsListBox.Location = New System.Drawing.Point(480, 48)
        Me.VisibleColumnsListBox.Name = "VisibleColumnsListBox"
        Me.VisibleColumnsListBox.Size = New System.Drawing.Size(168, 303)
        Me.VisibleColumnsListBox.TabIndex = 4
        Me.VisibleColumnsListBox.Tag = "INPUT"
        Me.VisibleColumnsListBox.ValueMember = "listformcolumn_UniId"
        '
        'VisibleColumnsView
        '
        Me.VisibleColumnsView.RowFilter = "listformcolumn_Visible=true"
        Me.VisibleColumnsView.Sort = "listformcolumn_Order"
        Me.VisibleColumnsView.Table = Me.ListFormSettingsDS1.istListFormColumn
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(480, 32)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 16)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Látható mezők:"
        '
        'AddColumnBTN
        '
        Me.AddColumnBTN.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.AddColumnBTN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.AddColumnBTN.ImageIndex = 1
        Me.AddColumnBTN.ImageList = Me.ImageList1
        Me.AddColumnBTN.Location = New System.Drawing.Point(432, 128)
        Me.AddColumnBTN.Name = "AddColumnBTN"
        Me.AddColumnBTN.Size = New System.Drawing.Size(24, 56)
        Me.AddColumnBTN.TabIndex = 6
        Me.AddColumnBTN.Tag = "INPUT"
        '
        'ImageList1
        '
        Me.ImageList1.ImageSize = New System.Drawing.Size(16, 16)
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        '
        'RemoveColumnBTN
        '
        Me.RemoveColumnBTN.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RemoveColumnBTN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RemoveColumnBTN.ImageIndex = 0
        Me.RemoveColumnBTN.ImageList = Me.ImageList1
        Me.RemoveColumnBTN.Location = New System.Drawing.Point(432, 192)
        Me.RemoveColumnBTN.Name = "RemoveColumnBTN"
        Me.RemoveColumnBTN.Size = New System.Drawing.Size(24, 56)
        Me.RemoveColumnBTN.TabIndex = 7
        Me.RemoveColumnBTN.Tag = "INPUT"
        '
        'DownColumnBTN
        '
        Me.DownColumnBTN.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.DownColumnBTN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.DownColumnBTN.ImageIndex = 2
        Me.DownColumnBTN.ImageList = Me.ImageList1
        Me.DownColumnBTN.Location = New System.Drawing.Point(600, 32)
        Me.DownColumnBTN.Name = "DownColumnBTN"
        Me.DownColumnBTN.Size = New System.Drawing.Size(24, 16)
        Me.DownColumnBTN.TabIndex = 8
        Me.DownColumnBTN.Tag = "INPUT"
        '
        'UpColumnBTN
        '
        Me.UpColumnBTN.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.UpColumnBTN.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.UpColumnBTN.ImageIndex = 3
        Me.UpColumnBTN.ImageList = Me.ImageList1
        Me.UpColumnBTN.Location = New System.Drawing.Point(624, 32)
        Me.UpColumnBTN.Name = "UpColumnBTN"
        Me.UpColumnBTN.Size = New System.Drawing.Size(24, 16)
        Me.UpColumnBTN.TabIndex = 9
        Me.UpColumnBTN.Tag = "INPUT"
        '
        'daldelorListFormSettings
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(658, 360)
        Me.Controls.Add(Me.UpColumnBTN)
        Me.Controls.Add(Me.DownColumnBTN)
        Me.Controls.Add(Me.RemoveColumnBTN)
        Me.Controls.Add(Me.AddColumnBTN)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.VisibleColumnsListBox)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.AvailColumnsListBox)
        Me.Controls.Add(Me.ListBox1)
        Me.Name = "daldelorListFormSettings"
        Me.Controls.SetChildIndex(Me.ListBox1, 0)
        Me.Controls.SetChildIndex(Me.AvailColumnsListBox, 0)
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.VisibleColumnsListBox, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.AddColumnBTN, 0)
        Me.Controls.SetChildIndex(Me.RemoveColumnBTN, 0)
        Me.Controls.SetChildIndex(Me.DownColumnBTN, 0)
        Me.Controls.SetChildIndex(Me.UpColumnBTN, 0)
        CType(Me.ParentView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListFormSettingsDS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListFormColumnView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AvailableColumnsView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VisibleColumnsView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
