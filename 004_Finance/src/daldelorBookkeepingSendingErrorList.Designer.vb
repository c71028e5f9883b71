<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class daldelorBookkeepingSendingErrorList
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
    Friend WithEvents tbErrorList As System.Windows.Forms.TextBox
    Friend WithEvents btClose As System.Windows.Forms.Button

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(daldelorBookkeepingSendingErrorList))
        Me.tbErrorList = New System.Windows.Forms.TextBox
        Me.btClose = New System.Windows.Forms.Button
        CType(Me.ParentView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ImageList
        '
        Me.ImageList.ImageStream = CType(resources.GetObject("ImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        '
        'tbErrorList
        '
        Me.tbErrorList.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.tbErrorList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbErrorList.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tbErrorList.Location = New System.Drawing.Point(0, 0)
        Me.tbErrorList.MaxLength = 0
        Me.tbErrorList.Multiline = True
        Me.tbErrorList.Name = "tbErrorList"
        Me.tbErrorList.ReadOnly = True
        Me.tbErrorList.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.tbErrorList.Size = New System.Drawing.Size(674, 408)
        Me.tbErrorList.TabIndex = 1
        Me.tbErrorList.Text = ""
        '
        'btClose
        '
        Me.btClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btClose.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btClose.Location = New System.Drawing.Point(304, 416)
        Me.btClose.Name = "btClose"
        Me.btClose.TabIndex = 2
        Me.btClose.Text = "Bezár"
        '
        'daldelorBookkeepingSendingErrorList
        '
        Me.AcceptButton = Me.btClose
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.btClose
        Me.ClientSize = New System.Drawing.Size(674, 447)
        Me.Controls.Add(Me.btClose)
        Me.Controls.Add(Me.tbErrorList)
        Me.Name = "daldelorBookkeepingSendingErrorList"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Könyvelésfeladás hibalista"
        Me.Controls.SetChildIndex(Me.tbErrorList, 0)
        Me.Controls.SetChildIndex(Me.btClose, 0)
        CType(Me.ParentView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
