Imports CaltaVik
Partial Class daldelorSetBirthDate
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
    Friend WithEvents BirthDateList As System.Windows.Forms.ListBox
    Friend WithEvents DelBtn As System.Windows.Forms.Button
    Friend WithEvents BirthDate As C1.Win.C1Input.C1DateEdit
    Friend WithEvents AddBtn As System.Windows.Forms.Button

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(daldelorSetBirthDate))
        Me.AddBtn = New System.Windows.Forms.Button
        Me.DelBtn = New System.Windows.Forms.Button
        Me.BirthDateList = New System.Windows.Forms.ListBox
        Me.BirthDate = New C1.Win.C1Input.C1DateEdit
        CType(Me.ParentView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BirthDate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ImageList
        '
        Me.ImageList.ImageStream = CType(resources.GetObject("ImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        '
        'AddBtn
        '
        Me.AddBtn.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.AddBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.AddBtn.ImageIndex = 21
        Me.AddBtn.ImageList = Me.ImageList
        Me.AddBtn.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.AddBtn.Location = New System.Drawing.Point(8, 192)
        Me.AddBtn.Name = "AddBtn"
        Me.AddBtn.Size = New System.Drawing.Size(85, 23)
        Me.AddBtn.TabIndex = 1
        Me.AddBtn.Text = "Hozzáadás"
        Me.AddBtn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DelBtn
        '
        Me.DelBtn.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.DelBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DelBtn.ImageIndex = 4
        Me.DelBtn.ImageList = Me.ImageList
        Me.DelBtn.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.DelBtn.Location = New System.Drawing.Point(101, 192)
        Me.DelBtn.Name = "DelBtn"
        Me.DelBtn.Size = New System.Drawing.Size(59, 23)
        Me.DelBtn.TabIndex = 2
        Me.DelBtn.Text = "Törlés"
        Me.DelBtn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BirthDateList
        '
        Me.BirthDateList.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.BirthDateList.DisplayMember = "birthdate_Date"
        Me.BirthDateList.Location = New System.Drawing.Point(8, 8)
        Me.BirthDateList.Name = "BirthDateList"
        Me.BirthDateList.Size = New System.Drawing.Size(154, 147)
        Me.BirthDateList.TabIndex = 3
        Me.BirthDateList.ValueMember = "birthdate_Id"
        '
        'BirthDate
        '
        Me.BirthDate.AllowDBNull = False
        Me.BirthDate.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.BirthDate.Calendar.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.BirthDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.BirthDate.FormatType = C1.Win.C1Input.FormatTypeEnum.ShortDate
        Me.ErrorProvider.SetIconAlignment(Me.BirthDate, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.BirthDate.Location = New System.Drawing.Point(8, 160)
        Me.BirthDate.Name = "BirthDate"
        Me.BirthDate.Size = New System.Drawing.Size(154, 20)
        Me.BirthDate.TabIndex = 0
        Me.BirthDate.Tag = Nothing
        Me.BirthDate.VisibleButtons = C1.Win.C1Input.DropDownControlButtonFlags.DropDown
        '
        'daldelorSetBirthDate
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(170, 224)
        Me.Controls.Add(Me.BirthDate)
        Me.Controls.Add(Me.BirthDateList)
        Me.Controls.Add(Me.DelBtn)
        Me.Controls.Add(Me.AddBtn)
        Me.FormType = CaltaVik.Enums.FormTypes.MasterDetail
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.MinimizeBox = False
        Me.Name = "daldelorSetBirthDate"
        Me.Text = "Születési dátumok"
        Me.Controls.SetChildIndex(Me.AddBtn, 0)
        Me.Controls.SetChildIndex(Me.DelBtn, 0)
        Me.Controls.SetChildIndex(Me.BirthDateList, 0)
        Me.Controls.SetChildIndex(Me.BirthDate, 0)
        CType(Me.ParentView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BirthDate, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
