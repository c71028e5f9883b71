<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class daldelorBSP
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
    Friend WithEvents SqlSelectCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents ofdImport As System.Windows.Forms.OpenFileDialog

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents btImport As System.Windows.Forms.Button
    Friend WithEvents sbpImport As System.Windows.Forms.StatusBarPanel
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(daldelorBSP))
        Me.SqlSelectCommand1 = New System.Data.SqlClient.SqlCommand
        Me.BspDA = New System.Data.SqlClient.SqlDataAdapter
        Me.BspDS = New Finance.BspDS
        Me.ofdImport = New System.Windows.Forms.OpenFileDialog
        Me.btImport = New System.Windows.Forms.Button
        Me.pbImport = New System.Windows.Forms.ProgressBar
        Me.sbImport = New System.Windows.Forms.StatusBar
        Me.sbpImport = New System.Windows.Forms.StatusBarPanel
        CType(Me.ParentView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BspDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sbpImport, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ImageList
        '
        Me.ImageList.ImageStream = CType(resources.GetObject("ImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        '
        'SqlSelectCommand1
        '
        Me.SqlSelectCommand1.CommandText = "SELECT bsp_UniId, bsp_bsptranstype_UniId, bsp_FlightTicketNumber, bsp_AirlineCode" & _
        ", bsp_IATACode, bsp_PriceNet, bsp_PriceGross, bsp_QUALARAPriceGross, bsp_Tax, bsp_Co" & _
        "mmission, bsp_CommissionRate, bsp_MakeoutDate, bsp_QUALARA, bsp_Month, bsp_Cancelati" & _
        "onPenalty,bsp_Line FROM istBSP"
        Me.SqlSelectCommand1.Connection = Me.Connection
        '
        'BspDA
        '
        Me.BspDA.SelectCommand = Me.SqlSelectCommand1
        Me.BspDA.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "istBSP", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("bsp_UniId", "bsp_UniId"), New System.Data.Common.DataColumnMapping("bsp_bsptranstype_UniId", "bsp_bsptranstype_UniId"), New System.Data.Common.DataColumnMapping("bsp_FlightTicketNumber", "bsp_FlightTicketNumber"), New System.Data.Common.DataColumnMapping("bsp_AirlineCode", "bsp_AirlineCode"), New System.Data.Common.DataColumnMapping("bsp_IATACode", "bsp_IATACode"), New System.Data.Common.DataColumnMapping("bsp_PriceNet", "bsp_PriceNet"), New System.Data.Common.DataColumnMapping("bsp_PriceGross", "bsp_PriceGross"), New System.Data.Common.DataColumnMapping("bsp_QUALARAPriceGross", "bsp_QUALARAPriceGross"), New System.Data.Common.DataColumnMapping("bsp_Tax", "bsp_Tax"), New System.Data.Common.DataColumnMapping("bsp_Commission", "bsp_Commission"), New System.Data.Common.DataColumnMapping("bsp_CommissionRate", "bsp_CommissionRate"), New System.Data.Common.DataColumnMapping("bsp_MakeoutDate", "bsp_MakeoutDate"), New System.Data.Common.DataColumnMapping("bsp_QUALARA", "bsp_QUALARA"), New System.Data.Common.DataColumnMapping("bsp_Month", "bsp_Month"), New System.Data.Common.DataColumnMapping("bsp_Line", "bsp_Line")})})
        '
        'BspDS
        '
        Me.BspDS.DataSetName = "BspDS"
        Me.BspDS.Locale = New System.Globalization.CultureInfo("hu-HU")
        '
        'ofdImport
        '
        Me.ofdImport.RestoreDirectory = True
        '
        'btImport
        '
        Me.btImport.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btImport.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btImport.Location = New System.Drawing.Point(152, 32)
        Me.btImport.Name = "btImport"
        Me.btImport.Size = New System.Drawing.Size(96, 24)
        Me.btImport.TabIndex = 3
        Me.btImport.Text = "Importál..."
        '
        'pbImport
        '
        Me.pbImport.Dock = System.Windows.Forms.DockStyle.Top
        Me.pbImport.Location = New System.Drawing.Point(0, 0)
        Me.pbImport.Name = "pbImport"
        Me.pbImport.Size = New System.Drawing.Size(394, 24)
        Me.pbImport.Step = 1
        Me.pbImport.TabIndex = 5
        '
        'sbImport
        '
        Me.sbImport.Location = New System.Drawing.Point(0, 71)
        Me.sbImport.Name = "sbImport"
        Me.sbImport.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.sbpImport})
        Me.sbImport.ShowPanels = True
        Me.sbImport.Size = New System.Drawing.Size(394, 24)
        Me.sbImport.TabIndex = 6
        '
        'sbpImport
        '
        Me.sbpImport.Width = 150
        '
        'daldelorBSP
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(394, 95)
        Me.Controls.Add(Me.sbImport)
        Me.Controls.Add(Me.pbImport)
        Me.Controls.Add(Me.btImport)
        Me.Name = "daldelorBSP"
        Me.Text = "BSP importálás"
        Me.Controls.SetChildIndex(Me.btImport, 0)
        Me.Controls.SetChildIndex(Me.pbImport, 0)
        Me.Controls.SetChildIndex(Me.sbImport, 0)
        CType(Me.ParentView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BspDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sbpImport, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

#Region "Dataset"
    Public WithEvents BspDS As Finance.BspDS
    Public WithEvents pbImport As System.Windows.Forms.ProgressBar
    Public WithEvents sbImport As System.Windows.Forms.StatusBar
    Public WithEvents BspDA As System.Data.SqlClient.SqlDataAdapter
#End Region
End Class
