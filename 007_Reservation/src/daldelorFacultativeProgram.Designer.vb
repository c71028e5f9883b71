Partial Class daldelorFacultativeProgram
    Inherits CaltaVik.DataForm

    Friend WithEvents ServicePriceGrid As System.Windows.Forms.DataGrid
    Friend WithEvents FacultativeProgramDS As Reservation.FacultativeProgramDS
    Friend WithEvents FacultativeProgramsView As System.Data.DataView
    Friend WithEvents DataGridTableStyle1 As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents DataGridTextBoxColumn1 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn2 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn3 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents OkBtn As System.Windows.Forms.Button
    Friend WithEvents CancelBtn As System.Windows.Forms.Button

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    '-- ** A Visual Studio Windows Form készitő számára szükséges függvények. -- 
    '-- ** Ezek egyikeyt se módosítsuk a Code Editorban. --
    '-- ** Létrehozásuk és módosításuk a Form Desinger-ben történik. -----------
#Region " Windows Form Designer generated code "

    '-- A WIndows Form készitő számára szükséges változók
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(daldelorFacultativeProgram))
        Me.ServicePriceGrid = New System.Windows.Forms.DataGrid()
        Me.FacultativeProgramsView = New System.Data.DataView()
        Me.FacultativeProgramDS = New Reservation.FacultativeProgramDS()
        Me.DataGridTableStyle1 = New System.Windows.Forms.DataGridTableStyle()
        Me.DataGridTextBoxColumn1 = New System.Windows.Forms.DataGridTextBoxColumn()
        Me.DataGridTextBoxColumn2 = New System.Windows.Forms.DataGridTextBoxColumn()
        Me.DataGridTextBoxColumn3 = New System.Windows.Forms.DataGridTextBoxColumn()
        Me.OkBtn = New System.Windows.Forms.Button()
        Me.CancelBtn = New System.Windows.Forms.Button()
        CType(Me.ParentView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ServicePriceGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FacultativeProgramsView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FacultativeProgramDS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ImageList
        '
        Me.ImageList.ImageStream = CType(resources.GetObject("ImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        '
        'ServicePriceGrid
        '
        Me.ServicePriceGrid.AllowNavigation = False
        Me.ServicePriceGrid.AllowSorting = False
        Me.ServicePriceGrid.CaptionForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.ServicePriceGrid.CaptionText = "Szolgáltatások"
        Me.ServicePriceGrid.CaptionVisible = False
        Me.ServicePriceGrid.DataMember = ""
        Me.ServicePriceGrid.DataSource = Me.FacultativeProgramsView
        Me.ServicePriceGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.ServicePriceGrid.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.ServicePriceGrid.Location = New System.Drawing.Point(8, 8)
        Me.ServicePriceGrid.Name = "ServicePriceGrid"
        Me.ServicePriceGrid.RowHeaderWidth = 15
        Me.ServicePriceGrid.Size = New System.Drawing.Size(488, 232)
        Me.ServicePriceGrid.TabIndex = 1
        Me.ServicePriceGrid.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyle1})
        Me.ServicePriceGrid.Tag = ""
        '
        'FacultativeProgramsView
        '
        Me.FacultativeProgramsView.AllowDelete = False
        Me.FacultativeProgramsView.AllowNew = False
        Me.FacultativeProgramsView.Table = Me.FacultativeProgramDS.istService
        '
        'FacultativeProgramDS
        '
        Me.FacultativeProgramDS.DataSetName = "FacultativeProgramDS"
        Me.FacultativeProgramDS.Locale = New System.Globalization.CultureInfo("hu-HU")
        '
        'DataGridTableStyle1
        '
        Me.DataGridTableStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.DataGridTableStyle1.DataGrid = Me.ServicePriceGrid
        Me.DataGridTableStyle1.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.DataGridTextBoxColumn1, Me.DataGridTextBoxColumn2, Me.DataGridTextBoxColumn3})
        Me.DataGridTableStyle1.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGridTableStyle1.MappingName = "istService"
        Me.DataGridTableStyle1.RowHeaderWidth = 15
        '
        'DataGridTextBoxColumn1
        '
        Me.DataGridTextBoxColumn1.Format = ""
        Me.DataGridTextBoxColumn1.FormatInfo = Nothing
        Me.DataGridTextBoxColumn1.HeaderText = "Megnevezés"
        Me.DataGridTextBoxColumn1.MappingName = "progserv_Name"
        Me.DataGridTextBoxColumn1.NullText = ""
        Me.DataGridTextBoxColumn1.ReadOnly = True
        Me.DataGridTextBoxColumn1.Width = 300
        '
        'DataGridTextBoxColumn2
        '
        Me.DataGridTextBoxColumn2.Alignment = System.Windows.Forms.HorizontalAlignment.Right
        Me.DataGridTextBoxColumn2.Format = ""
        Me.DataGridTextBoxColumn2.FormatInfo = Nothing
        Me.DataGridTextBoxColumn2.HeaderText = "Egységár  ."
        Me.DataGridTextBoxColumn2.MappingName = "servprice_PriceGross"
        Me.DataGridTextBoxColumn2.NullText = ""
        Me.DataGridTextBoxColumn2.ReadOnly = True
        Me.DataGridTextBoxColumn2.Width = 75
        '
        'DataGridTextBoxColumn3
        '
        Me.DataGridTextBoxColumn3.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.DataGridTextBoxColumn3.Format = ""
        Me.DataGridTextBoxColumn3.FormatInfo = Nothing
        Me.DataGridTextBoxColumn3.HeaderText = "Mennyiség"
        Me.DataGridTextBoxColumn3.MappingName = "progserv_Amount"
        Me.DataGridTextBoxColumn3.NullText = ""
        Me.DataGridTextBoxColumn3.Width = 75
        '
        'OkBtn
        '
        Me.OkBtn.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.OkBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.OkBtn.ImageList = Me.ImageList
        Me.OkBtn.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.OkBtn.Location = New System.Drawing.Point(328, 248)
        Me.OkBtn.Name = "OkBtn"
        Me.OkBtn.Size = New System.Drawing.Size(80, 24)
        Me.OkBtn.TabIndex = 10
        Me.OkBtn.Tag = ""
        Me.OkBtn.Text = "Ok"
        '
        'CancelBtn
        '
        Me.CancelBtn.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CancelBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.CancelBtn.ImageList = Me.ImageList
        Me.CancelBtn.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CancelBtn.Location = New System.Drawing.Point(416, 248)
        Me.CancelBtn.Name = "CancelBtn"
        Me.CancelBtn.Size = New System.Drawing.Size(80, 24)
        Me.CancelBtn.TabIndex = 11
        Me.CancelBtn.Tag = ""
        Me.CancelBtn.Text = "Mégse"
        '
        'daldelorFacultativeProgram
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(504, 279)
        Me.Controls.Add(Me.CancelBtn)
        Me.Controls.Add(Me.OkBtn)
        Me.Controls.Add(Me.ServicePriceGrid)
        Me.Name = "daldelorFacultativeProgram"
        Me.Text = "Fakultatív programok"
        Me.Controls.SetChildIndex(Me.ServicePriceGrid, 0)
        Me.Controls.SetChildIndex(Me.OkBtn, 0)
        Me.Controls.SetChildIndex(Me.CancelBtn, 0)
        CType(Me.ParentView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ServicePriceGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FacultativeProgramsView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FacultativeProgramDS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
