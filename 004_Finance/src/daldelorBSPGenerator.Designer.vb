<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class daldelorBSPGenerator
    Inherits CaltaVik.AbstractForm

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents StatusBar1 As System.Windows.Forms.StatusBar
    Friend WithEvents btGenerate As CaltaVik.DbButton

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents pb As System.Windows.Forms.ProgressBar
    Friend WithEvents sbp As System.Windows.Forms.StatusBarPanel
    Friend WithEvents btClose As CaltaVik.DbButton
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(daldelorBSPGenerator))
        Me.StatusBar1 = New System.Windows.Forms.StatusBar
        Me.sbp = New System.Windows.Forms.StatusBarPanel
        Me.pb = New System.Windows.Forms.ProgressBar
        Me.btGenerate = New CaltaVik.DbButton
        Me.btClose = New CaltaVik.DbButton
        Me.SupplierDS = New Finance.SupplierDS
        CType(Me.ParentView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sbp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SupplierDS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ImageList
        '
        Me.ImageList.ImageStream = CType(resources.GetObject("ImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        '
        'StatusBar1
        '
        Me.StatusBar1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.StatusBar1.Location = New System.Drawing.Point(0, 137)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.sbp})
        Me.StatusBar1.ShowPanels = True
        Me.StatusBar1.Size = New System.Drawing.Size(482, 22)
        Me.StatusBar1.TabIndex = 1
        '
        'sbp
        '
        Me.sbp.Width = 300
        '
        'pb
        '
        Me.pb.Location = New System.Drawing.Point(8, 40)
        Me.pb.Name = "pb"
        Me.pb.Size = New System.Drawing.Size(464, 23)
        Me.pb.Step = 1
        Me.pb.TabIndex = 2
        '
        'btGenerate
        '
        Me.btGenerate.Command = "Generate"
        Me.ErrorProvider.SetError(Me.btGenerate, "e")
        Me.btGenerate.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btGenerate.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btGenerate.ImageIndex = 7
        Me.btGenerate.ImageList = Me.ImageList
        Me.btGenerate.Location = New System.Drawing.Point(96, 96)
        Me.btGenerate.Name = "btGenerate"
        Me.btGenerate.Size = New System.Drawing.Size(104, 24)
        Me.btGenerate.TabIndex = 3
        Me.btGenerate.Text = "Generál"
        '
        'btClose
        '
        Me.btClose.Command = ""
        Me.btClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btClose.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btClose.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btClose.ImageIndex = 14
        Me.btClose.ImageList = Me.ImageList
        Me.btClose.Location = New System.Drawing.Point(288, 96)
        Me.btClose.Name = "btClose"
        Me.btClose.Size = New System.Drawing.Size(104, 23)
        Me.btClose.TabIndex = 5
        Me.btClose.Text = "Bezár"
        '
        'SupplierDS
        '
        Me.SupplierDS.DataSetName = "SupplierDS"
        Me.SupplierDS.Locale = New System.Globalization.CultureInfo("hu-HU")
        '
        'daldelorBSPGenerator
        '
        Me.AcceptButton = Me.btGenerate
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.btClose
        Me.ClientSize = New System.Drawing.Size(482, 159)
        Me.Controls.Add(Me.btClose)
        Me.Controls.Add(Me.btGenerate)
        Me.Controls.Add(Me.pb)
        Me.Controls.Add(Me.StatusBar1)
        Me.Name = "daldelorBSPGenerator"
        Me.Text = "BSP-ből szállítói számla generálás"
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.pb, 0)
        Me.Controls.SetChildIndex(Me.btGenerate, 0)
        Me.Controls.SetChildIndex(Me.btClose, 0)
        CType(Me.ParentView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sbp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SupplierDS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

#Region "Dataset"
    Public WithEvents SupplierDS As Finance.SupplierDS
#End Region
End Class
