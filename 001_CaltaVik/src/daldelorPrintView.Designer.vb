Partial Class daldelorPrintView
  Inherits DataForm

  Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
    If disposing Then
      If Not (components Is Nothing) Then
        components.Dispose()
      End If
    End If
    MyBase.Dispose(disposing)
  End Sub
  Friend WithEvents ReportViewer As CrystalDecisions.Windows.Forms.CrystalReportViewer
  Friend WithEvents SaveFileDialog As System.Windows.Forms.SaveFileDialog

  Private components As System.ComponentModel.IContainer

  <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
    Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(daldelorPrintView))
    Me.ReportViewer = New CrystalDecisions.Windows.Forms.CrystalReportViewer()
    Me.SaveFileDialog = New System.Windows.Forms.SaveFileDialog()
    CType(Me.ParentView, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'ImageList
    '
    Me.ImageList.ImageStream = CType(resources.GetObject("ImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
    '
    'ReportViewer
    '
    Me.ReportViewer.AccessibleDescription = resources.GetString("ReportViewer.AccessibleDescription")
    Me.ReportViewer.AccessibleName = resources.GetString("ReportViewer.AccessibleName")
    Me.ReportViewer.ActiveViewIndex = -1
    Me.ReportViewer.Anchor = CType(resources.GetObject("ReportViewer.Anchor"), System.Windows.Forms.AnchorStyles)
    Me.ReportViewer.AutoScroll = CType(resources.GetObject("ReportViewer.AutoScroll"), Boolean)
    Me.ReportViewer.AutoScrollMargin = CType(resources.GetObject("ReportViewer.AutoScrollMargin"), System.Drawing.Size)
    Me.ReportViewer.AutoScrollMinSize = CType(resources.GetObject("ReportViewer.AutoScrollMinSize"), System.Drawing.Size)
    Me.ReportViewer.BackgroundImage = CType(resources.GetObject("ReportViewer.BackgroundImage"), System.Drawing.Image)
    Me.ReportViewer.CausesValidation = False
    Me.ReportViewer.DisplayBackgroundEdge = CType(resources.GetObject("ReportViewer.DisplayBackgroundEdge"), Boolean)
    Me.ReportViewer.DisplayGroupTree = CType(resources.GetObject("ReportViewer.DisplayGroupTree"), Boolean)
    Me.ReportViewer.DisplayToolbar = CType(resources.GetObject("ReportViewer.DisplayToolbar"), Boolean)
    Me.ReportViewer.Dock = CType(resources.GetObject("ReportViewer.Dock"), System.Windows.Forms.DockStyle)
    Me.ReportViewer.Enabled = CType(resources.GetObject("ReportViewer.Enabled"), Boolean)
    Me.ReportViewer.EnableDrillDown = CType(resources.GetObject("ReportViewer.EnableDrillDown"), Boolean)
    Me.ErrorProvider.SetError(Me.ReportViewer, resources.GetString("ReportViewer.Error"))
    Me.ReportViewer.Font = CType(resources.GetObject("ReportViewer.Font"), System.Drawing.Font)
    Me.ErrorProvider.SetIconAlignment(Me.ReportViewer, CType(resources.GetObject("ReportViewer.IconAlignment"), System.Windows.Forms.ErrorIconAlignment))
    Me.ErrorProvider.SetIconPadding(Me.ReportViewer, CType(resources.GetObject("ReportViewer.IconPadding"), Integer))
    Me.ReportViewer.ImeMode = CType(resources.GetObject("ReportViewer.ImeMode"), System.Windows.Forms.ImeMode)
    Me.ReportViewer.Location = CType(resources.GetObject("ReportViewer.Location"), System.Drawing.Point)
    Me.ReportViewer.Name = "ReportViewer"
    Me.ReportViewer.ReportSource = Nothing
    Me.ReportViewer.RightToLeft = CType(resources.GetObject("ReportViewer.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.ReportViewer.ShowCloseButton = CType(resources.GetObject("ReportViewer.ShowCloseButton"), Boolean)
    Me.ReportViewer.ShowExportButton = CType(resources.GetObject("ReportViewer.ShowExportButton"), Boolean)
    Me.ReportViewer.ShowGotoPageButton = CType(resources.GetObject("ReportViewer.ShowGotoPageButton"), Boolean)
    Me.ReportViewer.ShowGroupTreeButton = CType(resources.GetObject("ReportViewer.ShowGroupTreeButton"), Boolean)
    Me.ReportViewer.ShowPageNavigateButtons = CType(resources.GetObject("ReportViewer.ShowPageNavigateButtons"), Boolean)
    Me.ReportViewer.ShowPrintButton = CType(resources.GetObject("ReportViewer.ShowPrintButton"), Boolean)
    Me.ReportViewer.ShowRefreshButton = CType(resources.GetObject("ReportViewer.ShowRefreshButton"), Boolean)
    Me.ReportViewer.ShowTextSearchButton = CType(resources.GetObject("ReportViewer.ShowTextSearchButton"), Boolean)
    Me.ReportViewer.ShowZoomButton = CType(resources.GetObject("ReportViewer.ShowZoomButton"), Boolean)
    Me.ReportViewer.Size = CType(resources.GetObject("ReportViewer.Size"), System.Drawing.Size)
    Me.ReportViewer.TabIndex = CType(resources.GetObject("ReportViewer.TabIndex"), Integer)
    Me.ReportViewer.Visible = CType(resources.GetObject("ReportViewer.Visible"), Boolean)
    '
    'SaveFileDialog
    '
    Me.SaveFileDialog.Filter = resources.GetString("SaveFileDialog.Filter")
    Me.SaveFileDialog.Title = resources.GetString("SaveFileDialog.Title")
    '
    'daldelorPrintView
    '
    Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
    Me.AccessibleName = resources.GetString("$this.AccessibleName")
    Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
    Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
    Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
    Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
    Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
    Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
    Me.Controls.Add(Me.ReportViewer)
    Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
    Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Sizable
    Me.FormType = CaltaVik.Enums.FormTypes.PrintForm
    Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
    Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
    Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
    Me.MaximizeBox = True
    Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
    Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
    Me.Name = "daldelorPrintView"
    Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
    Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
    Me.Text = resources.GetString("$this.Text")
    Me.Controls.SetChildIndex(Me.ReportViewer, 0)
    CType(Me.ParentView, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)

  End Sub
End Class
