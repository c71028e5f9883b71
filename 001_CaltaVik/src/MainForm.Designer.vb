Partial Class MainForm
    Inherits System.Windows.Forms.Form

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

    Friend WithEvents TopBTN As C1.Win.C1Command.C1CommandLink
    Friend WithEvents UpBTN As C1.Win.C1Command.C1CommandLink
    Friend WithEvents DownBTN As C1.Win.C1Command.C1CommandLink
    Friend WithEvents BottomBTN As C1.Win.C1Command.C1CommandLink
    Friend WithEvents SearchBTN As C1.Win.C1Command.C1CommandLink
    Friend WithEvents AddNewBTN As C1.Win.C1Command.C1CommandLink
    Friend WithEvents ModifyBTN As C1.Win.C1Command.C1CommandLink
    Friend WithEvents DeleteBTN As C1.Win.C1Command.C1CommandLink
    Friend WithEvents OkBTN As C1.Win.C1Command.C1CommandLink
    Friend WithEvents CancelBTN As C1.Win.C1Command.C1CommandLink
    Friend WithEvents PasteBTN As C1.Win.C1Command.C1CommandLink
    Friend WithEvents PrintBTN As C1.Win.C1Command.C1CommandLink
    Friend WithEvents PrintViewBTN As C1.Win.C1Command.C1CommandLink
    Friend WithEvents SaveToFileBTN As C1.Win.C1Command.C1CommandLink
    Friend WithEvents CloseBTN As C1.Win.C1Command.C1CommandLink
    Friend WithEvents _CommandHolder As C1.Win.C1Command.C1CommandHolder
    Friend WithEvents Top_Command As C1.Win.C1Command.C1Command
    Friend WithEvents Up_Command As C1.Win.C1Command.C1Command
    Friend WithEvents Down_Command As C1.Win.C1Command.C1Command
    Friend WithEvents Bottom_Command As C1.Win.C1Command.C1Command
    Friend WithEvents Search_Command As C1.Win.C1Command.C1Command
    Friend WithEvents Cancel_Command As C1.Win.C1Command.C1Command
    Friend WithEvents Paste_Command As C1.Win.C1Command.C1Command
    Public WithEvents Print_Command As C1.Win.C1Command.C1Command
    Public WithEvents PrintView_Command As C1.Win.C1Command.C1Command
    Friend WithEvents Close_Command As C1.Win.C1Command.C1Command
    Public WithEvents Navigator As C1.Win.C1Command.C1ToolBar
    Public WithEvents SaveToFile_Command As C1.Win.C1Command.C1Command
    Public WithEvents Delete_Command As C1.Win.C1Command.C1Command
    Friend WithEvents ActiveChildForm_Command As C1.Win.C1Command.C1Command
    Public WithEvents Ok_Command As C1.Win.C1Command.C1Command
    Public WithEvents Modify_Command As C1.Win.C1Command.C1Command
    Public WithEvents AddNew_Command As C1.Win.C1Command.C1Command
    Friend WithEvents ZoomBTN As C1.Win.C1Command.C1CommandLink
    Friend WithEvents Zoom_ContextMenu As C1.Win.C1Command.C1ContextMenu
    Friend WithEvents PageWith_MenuItem As C1.Win.C1Command.C1CommandLink
    Friend WithEvents _ImageList As System.Windows.Forms.ImageList
    Friend WithEvents WholePage_MenuItem As C1.Win.C1Command.C1CommandLink
    Friend WithEvents ZoomFactor400_MenuItem As C1.Win.C1Command.C1CommandLink
    Friend WithEvents ZoomFactor300_MenuItem As C1.Win.C1Command.C1CommandLink
    Friend WithEvents ZoomFactor200_MenuItem As C1.Win.C1Command.C1CommandLink
    Friend WithEvents ZoomFactor150_MenuItem As C1.Win.C1Command.C1CommandLink
    Friend WithEvents ZoomFactor100_MenuItem As C1.Win.C1Command.C1CommandLink
    Friend WithEvents ZoomFactor75_MenuItem As C1.Win.C1Command.C1CommandLink
    Friend WithEvents ZoomFactor50_MenuItem As C1.Win.C1Command.C1CommandLink
    Friend WithEvents ZoomFactor25_MenuItem As C1.Win.C1Command.C1CommandLink
    Friend WithEvents PageWith_Command As C1.Win.C1Command.C1Command
    Friend WithEvents WholePage_Command As C1.Win.C1Command.C1Command
    Friend WithEvents ZoomFactor400_Command As C1.Win.C1Command.C1Command
    Friend WithEvents ZoomFactor300_Command As C1.Win.C1Command.C1Command
    Friend WithEvents ZoomFactor200_Command As C1.Win.C1Command.C1Command
    Friend WithEvents ZoomFactor150_Command As C1.Win.C1Command.C1Command
    Friend WithEvents ZoomFactor100_Command As C1.Win.C1Command.C1Command
    Friend WithEvents ZoomFactor75_Command As C1.Win.C1Command.C1Command
    Friend WithEvents ZoomFactor50_Command As C1.Win.C1Command.C1Command
    Friend WithEvents ZoomFactor25_Command As C1.Win.C1Command.C1Command
    Public WithEvents C1CommandDock1 As C1.Win.C1Command.C1CommandDock

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(MainForm))
        Me._ImageList = New System.Windows.Forms.ImageList(Me.components)
        Me.Navigator = New C1.Win.C1Command.C1ToolBar
        Me._CommandHolder = New C1.Win.C1Command.C1CommandHolder
        Me.Top_Command = New C1.Win.C1Command.C1Command
        Me.Up_Command = New C1.Win.C1Command.C1Command
        Me.Down_Command = New C1.Win.C1Command.C1Command
        Me.Bottom_Command = New C1.Win.C1Command.C1Command
        Me.Search_Command = New C1.Win.C1Command.C1Command
        Me.AddNew_Command = New C1.Win.C1Command.C1Command
        Me.Modify_Command = New C1.Win.C1Command.C1Command
        Me.Delete_Command = New C1.Win.C1Command.C1Command
        Me.Ok_Command = New C1.Win.C1Command.C1Command
        Me.Cancel_Command = New C1.Win.C1Command.C1Command
        Me.Paste_Command = New C1.Win.C1Command.C1Command
        Me.Print_Command = New C1.Win.C1Command.C1Command
        Me.PrintView_Command = New C1.Win.C1Command.C1Command
        Me.SaveToFile_Command = New C1.Win.C1Command.C1Command
        Me.Close_Command = New C1.Win.C1Command.C1Command
        Me.ActiveChildForm_Command = New C1.Win.C1Command.C1Command
        Me.Zoom_ContextMenu = New C1.Win.C1Command.C1ContextMenu
        Me.PageWith_MenuItem = New C1.Win.C1Command.C1CommandLink
        Me.PageWith_Command = New C1.Win.C1Command.C1Command
        Me.WholePage_MenuItem = New C1.Win.C1Command.C1CommandLink
        Me.WholePage_Command = New C1.Win.C1Command.C1Command
        Me.ZoomFactor400_MenuItem = New C1.Win.C1Command.C1CommandLink
        Me.ZoomFactor400_Command = New C1.Win.C1Command.C1Command
        Me.ZoomFactor300_MenuItem = New C1.Win.C1Command.C1CommandLink
        Me.ZoomFactor300_Command = New C1.Win.C1Command.C1Command
        Me.ZoomFactor200_MenuItem = New C1.Win.C1Command.C1CommandLink
        Me.ZoomFactor200_Command = New C1.Win.C1Command.C1Command
        Me.ZoomFactor150_MenuItem = New C1.Win.C1Command.C1CommandLink
        Me.ZoomFactor150_Command = New C1.Win.C1Command.C1Command
        Me.ZoomFactor100_MenuItem = New C1.Win.C1Command.C1CommandLink
        Me.ZoomFactor100_Command = New C1.Win.C1Command.C1Command
        Me.ZoomFactor75_MenuItem = New C1.Win.C1Command.C1CommandLink
        Me.ZoomFactor75_Command = New C1.Win.C1Command.C1Command
        Me.ZoomFactor50_MenuItem = New C1.Win.C1Command.C1CommandLink
        Me.ZoomFactor50_Command = New C1.Win.C1Command.C1Command
        Me.ZoomFactor25_MenuItem = New C1.Win.C1Command.C1CommandLink
        Me.ZoomFactor25_Command = New C1.Win.C1Command.C1Command
        Me.TopBTN = New C1.Win.C1Command.C1CommandLink
        Me.UpBTN = New C1.Win.C1Command.C1CommandLink
        Me.DownBTN = New C1.Win.C1Command.C1CommandLink
        Me.BottomBTN = New C1.Win.C1Command.C1CommandLink
        Me.SearchBTN = New C1.Win.C1Command.C1CommandLink
        Me.ZoomBTN = New C1.Win.C1Command.C1CommandLink
        Me.AddNewBTN = New C1.Win.C1Command.C1CommandLink
        Me.ModifyBTN = New C1.Win.C1Command.C1CommandLink
        Me.DeleteBTN = New C1.Win.C1Command.C1CommandLink
        Me.OkBTN = New C1.Win.C1Command.C1CommandLink
        Me.CancelBTN = New C1.Win.C1Command.C1CommandLink
        Me.PasteBTN = New C1.Win.C1Command.C1CommandLink
        Me.PrintBTN = New C1.Win.C1Command.C1CommandLink
        Me.PrintViewBTN = New C1.Win.C1Command.C1CommandLink
        Me.SaveToFileBTN = New C1.Win.C1Command.C1CommandLink
        Me.CloseBTN = New C1.Win.C1Command.C1CommandLink
        Me.C1CommandDock1 = New C1.Win.C1Command.C1CommandDock
        CType(Me._CommandHolder, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1CommandDock1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1CommandDock1.SuspendLayout()
        Me.SuspendLayout()
        '
        '_ImageList
        '
        Me._ImageList.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me._ImageList.ImageSize = New System.Drawing.Size(32, 32)
        Me._ImageList.ImageStream = CType(resources.GetObject("_ImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me._ImageList.TransparentColor = System.Drawing.Color.Transparent
        '
        'Navigator
        '
        Me.Navigator.AutoSize = False
        Me.Navigator.CommandHolder = Me._CommandHolder
        Me.Navigator.CommandLinks.Add(Me.TopBTN)
        Me.Navigator.CommandLinks.Add(Me.UpBTN)
        Me.Navigator.CommandLinks.Add(Me.DownBTN)
        Me.Navigator.CommandLinks.Add(Me.BottomBTN)
        Me.Navigator.CommandLinks.Add(Me.SearchBTN)
        Me.Navigator.CommandLinks.Add(Me.ZoomBTN)
        Me.Navigator.CommandLinks.Add(Me.AddNewBTN)
        Me.Navigator.CommandLinks.Add(Me.ModifyBTN)
        Me.Navigator.CommandLinks.Add(Me.DeleteBTN)
        Me.Navigator.CommandLinks.Add(Me.OkBTN)
        Me.Navigator.CommandLinks.Add(Me.CancelBTN)
        Me.Navigator.CommandLinks.Add(Me.PasteBTN)
        Me.Navigator.CommandLinks.Add(Me.PrintBTN)
        Me.Navigator.CommandLinks.Add(Me.PrintViewBTN)
        Me.Navigator.CommandLinks.Add(Me.SaveToFileBTN)
        Me.Navigator.CommandLinks.Add(Me.CloseBTN)
        Me.Navigator.Enabled = False
        Me.Navigator.Location = New System.Drawing.Point(8, 0)
        Me.Navigator.MinButtonSize = 40
        Me.Navigator.Movable = False
        Me.Navigator.Name = "Navigator"
        Me.Navigator.Size = New System.Drawing.Size(688, 40)
        '
        '_CommandHolder
        '
        Me._CommandHolder.AutoSaveLayout = False
        Me._CommandHolder.Commands.Add(Me.Top_Command)
        Me._CommandHolder.Commands.Add(Me.Up_Command)
        Me._CommandHolder.Commands.Add(Me.Down_Command)
        Me._CommandHolder.Commands.Add(Me.Bottom_Command)
        Me._CommandHolder.Commands.Add(Me.Search_Command)
        Me._CommandHolder.Commands.Add(Me.AddNew_Command)
        Me._CommandHolder.Commands.Add(Me.Modify_Command)
        Me._CommandHolder.Commands.Add(Me.Delete_Command)
        Me._CommandHolder.Commands.Add(Me.Ok_Command)
        Me._CommandHolder.Commands.Add(Me.Cancel_Command)
        Me._CommandHolder.Commands.Add(Me.Paste_Command)
        Me._CommandHolder.Commands.Add(Me.Print_Command)
        Me._CommandHolder.Commands.Add(Me.PrintView_Command)
        Me._CommandHolder.Commands.Add(Me.SaveToFile_Command)
        Me._CommandHolder.Commands.Add(Me.Close_Command)
        Me._CommandHolder.Commands.Add(Me.ActiveChildForm_Command)
        Me._CommandHolder.Commands.Add(Me.Zoom_ContextMenu)
        Me._CommandHolder.Commands.Add(Me.PageWith_Command)
        Me._CommandHolder.Commands.Add(Me.WholePage_Command)
        Me._CommandHolder.Commands.Add(Me.ZoomFactor400_Command)
        Me._CommandHolder.Commands.Add(Me.ZoomFactor300_Command)
        Me._CommandHolder.Commands.Add(Me.ZoomFactor200_Command)
        Me._CommandHolder.Commands.Add(Me.ZoomFactor150_Command)
        Me._CommandHolder.Commands.Add(Me.ZoomFactor100_Command)
        Me._CommandHolder.Commands.Add(Me.ZoomFactor75_Command)
        Me._CommandHolder.Commands.Add(Me.ZoomFactor50_Command)
        Me._CommandHolder.Commands.Add(Me.ZoomFactor25_Command)
        Me._CommandHolder.ImageList = Me._ImageList
        Me._CommandHolder.Owner = Me
        Me._CommandHolder.StateUpdateOnIdle = False
        '
        'Top_Command
        '
        Me.Top_Command.ImageIndex = 0
        Me.Top_Command.Name = "Top_Command"
        Me.Top_Command.Text = "Első"
        '
        'Up_Command
        '
        Me.Up_Command.ImageIndex = 1
        Me.Up_Command.Name = "Up_Command"
        Me.Up_Command.Text = "Előző"
        '
        'Down_Command
        '
        Me.Down_Command.ImageIndex = 2
        Me.Down_Command.Name = "Down_Command"
        Me.Down_Command.Text = "Következő"
        '
        'Bottom_Command
        '
        Me.Bottom_Command.ImageIndex = 3
        Me.Bottom_Command.Name = "Bottom_Command"
        Me.Bottom_Command.Text = "Utolsó"
        '
        'Search_Command
        '
        Me.Search_Command.ImageIndex = 4
        Me.Search_Command.Name = "Search_Command"
        Me.Search_Command.Text = "Keresés"
        '
        'AddNew_Command
        '
        Me.AddNew_Command.ImageIndex = 5
        Me.AddNew_Command.Name = "AddNew_Command"
        Me.AddNew_Command.Text = "Felvitel"
        '
        'Modify_Command
        '
        Me.Modify_Command.ImageIndex = 6
        Me.Modify_Command.Name = "Modify_Command"
        Me.Modify_Command.Text = "Módosítás"
        '
        'Delete_Command
        '
        Me.Delete_Command.ImageIndex = 7
        Me.Delete_Command.Name = "Delete_Command"
        Me.Delete_Command.Text = "Törlés"
        '
        'Ok_Command
        '
        Me.Ok_Command.ImageIndex = 8
        Me.Ok_Command.Name = "Ok_Command"
        Me.Ok_Command.Text = "Ok"
        '
        'Cancel_Command
        '
        Me.Cancel_Command.ImageIndex = 9
        Me.Cancel_Command.Name = "Cancel_Command"
        Me.Cancel_Command.Text = "Mégse"
        '
        'Paste_Command
        '
        Me.Paste_Command.ImageIndex = 10
        Me.Paste_Command.Name = "Paste_Command"
        Me.Paste_Command.Text = "Beszúrás"
        '
        'Print_Command
        '
        Me.Print_Command.ImageIndex = 11
        Me.Print_Command.Name = "Print_Command"
        Me.Print_Command.Text = "Nyomtatás"
        '
        'PrintView_Command
        '
        Me.PrintView_Command.ImageIndex = 12
        Me.PrintView_Command.Name = "PrintView_Command"
        Me.PrintView_Command.Text = "Nyomtatási kép"
        '
        'SaveToFile_Command
        '
        Me.SaveToFile_Command.ImageIndex = 13
        Me.SaveToFile_Command.Name = "SaveToFile_Command"
        Me.SaveToFile_Command.Text = "Mentés"
        '
        'Close_Command
        '
        Me.Close_Command.ImageIndex = 14
        Me.Close_Command.Name = "Close_Command"
        Me.Close_Command.Text = "Bezár"
        '
        'ActiveChildForm_Command
        '
        Me.ActiveChildForm_Command.ImageIndex = 15
        Me.ActiveChildForm_Command.Name = "ActiveChildForm_Command"
        '
        'Zoom_ContextMenu
        '
        Me.Zoom_ContextMenu.CommandLinks.Add(Me.PageWith_MenuItem)
        Me.Zoom_ContextMenu.CommandLinks.Add(Me.WholePage_MenuItem)
        Me.Zoom_ContextMenu.CommandLinks.Add(Me.ZoomFactor400_MenuItem)
        Me.Zoom_ContextMenu.CommandLinks.Add(Me.ZoomFactor300_MenuItem)
        Me.Zoom_ContextMenu.CommandLinks.Add(Me.ZoomFactor200_MenuItem)
        Me.Zoom_ContextMenu.CommandLinks.Add(Me.ZoomFactor150_MenuItem)
        Me.Zoom_ContextMenu.CommandLinks.Add(Me.ZoomFactor100_MenuItem)
        Me.Zoom_ContextMenu.CommandLinks.Add(Me.ZoomFactor75_MenuItem)
        Me.Zoom_ContextMenu.CommandLinks.Add(Me.ZoomFactor50_MenuItem)
        Me.Zoom_ContextMenu.CommandLinks.Add(Me.ZoomFactor25_MenuItem)
        Me.Zoom_ContextMenu.ImageIndex = 4
        Me.Zoom_ContextMenu.Name = "Zoom_ContextMenu"
        Me.Zoom_ContextMenu.Text = "Zoom"
        Me.Zoom_ContextMenu.ToolTipText = "Zoom"
        '
        'PageWith_MenuItem
        '
        Me.PageWith_MenuItem.Command = Me.PageWith_Command
        '
        'PageWith_Command
        '
        Me.PageWith_Command.Name = "PageWith_Command"
        Me.PageWith_Command.Text = "Oldalszélesség"
        '
        'WholePage_MenuItem
        '
        Me.WholePage_MenuItem.Command = Me.WholePage_Command
        '
        'WholePage_Command
        '
        Me.WholePage_Command.Name = "WholePage_Command"
        Me.WholePage_Command.Text = "Teljes oldal"
        '
        'ZoomFactor400_MenuItem
        '
        Me.ZoomFactor400_MenuItem.Command = Me.ZoomFactor400_Command
        '
        'ZoomFactor400_Command
        '
        Me.ZoomFactor400_Command.Name = "ZoomFactor400_Command"
        Me.ZoomFactor400_Command.Text = "400%"
        '
        'ZoomFactor300_MenuItem
        '
        Me.ZoomFactor300_MenuItem.Command = Me.ZoomFactor300_Command
        '
        'ZoomFactor300_Command
        '
        Me.ZoomFactor300_Command.Name = "ZoomFactor300_Command"
        Me.ZoomFactor300_Command.Text = "300%"
        '
        'ZoomFactor200_MenuItem
        '
        Me.ZoomFactor200_MenuItem.Command = Me.ZoomFactor200_Command
        '
        'ZoomFactor200_Command
        '
        Me.ZoomFactor200_Command.Name = "ZoomFactor200_Command"
        Me.ZoomFactor200_Command.Text = "200%"
        '
        'ZoomFactor150_MenuItem
        '
        Me.ZoomFactor150_MenuItem.Command = Me.ZoomFactor150_Command
        '
        'ZoomFactor150_Command
        '
        Me.ZoomFactor150_Command.Name = "ZoomFactor150_Command"
        Me.ZoomFactor150_Command.Text = "150%"
        '
        'ZoomFactor100_MenuItem
        '
        Me.ZoomFactor100_MenuItem.Command = Me.ZoomFactor100_Command
        '
        'ZoomFactor100_Command
        '
        Me.ZoomFactor100_Command.Name = "ZoomFactor100_Command"
        Me.ZoomFactor100_Command.Text = "100%"
        '
        'ZoomFactor75_MenuItem
        '
        Me.ZoomFactor75_MenuItem.Command = Me.ZoomFactor75_Command
        Me.ZoomFactor75_MenuItem.Text = "75%"
        '
        'ZoomFactor75_Command
        '
        Me.ZoomFactor75_Command.Name = "ZoomFactor75_Command"
        Me.ZoomFactor75_Command.Text = "50%"
        '
        'ZoomFactor50_MenuItem
        '
        Me.ZoomFactor50_MenuItem.Command = Me.ZoomFactor50_Command
        '
        'ZoomFactor50_Command
        '
        Me.ZoomFactor50_Command.Name = "ZoomFactor50_Command"
        Me.ZoomFactor50_Command.Text = "50%"
        '
        'ZoomFactor25_MenuItem
        '
        Me.ZoomFactor25_MenuItem.Command = Me.ZoomFactor25_Command
        '
        'ZoomFactor25_Command
        '
        Me.ZoomFactor25_Command.Name = "ZoomFactor25_Command"
        Me.ZoomFactor25_Command.Text = "25%"
        '
        'TopBTN
        '
        Me.TopBTN.Command = Me.Top_Command
        Me.TopBTN.ToolTipText = "Első (Home)"
        '
        'UpBTN
        '
        Me.UpBTN.Command = Me.Up_Command
        Me.UpBTN.ToolTipText = "Előző (PgUp)"
        '
        'DownBTN
        '
        Me.DownBTN.Command = Me.Down_Command
        Me.DownBTN.ToolTipText = "Következő (PgDn)"
        '
        'BottomBTN
        '
        Me.BottomBTN.Command = Me.Bottom_Command
        Me.BottomBTN.ToolTipText = "Utolsó (End)"
        '
        'SearchBTN
        '
        Me.SearchBTN.Command = Me.Search_Command
        Me.SearchBTN.Delimiter = True
        Me.SearchBTN.Text = "Keresés (Ctrl+K)"
        Me.SearchBTN.ToolTipText = "Keresés (Ctrl+K)"
        '
        'ZoomBTN
        '
        Me.ZoomBTN.Command = Me.Zoom_ContextMenu
        Me.ZoomBTN.Delimiter = True
        '
        'AddNewBTN
        '
        Me.AddNewBTN.Command = Me.AddNew_Command
        Me.AddNewBTN.Delimiter = True
        Me.AddNewBTN.Text = "Felvitel (Ctrl+F)"
        Me.AddNewBTN.ToolTipText = "Felvitel (Ctrl+F)"
        '
        'ModifyBTN
        '
        Me.ModifyBTN.Command = Me.Modify_Command
        Me.ModifyBTN.Text = "Módosítás (Ctrl+M)"
        Me.ModifyBTN.ToolTipText = "Módosítás (Ctrl+M)"
        '
        'DeleteBTN
        '
        Me.DeleteBTN.Command = Me.Delete_Command
        Me.DeleteBTN.Text = "Törlés (Ctrl+T)"
        Me.DeleteBTN.ToolTipText = "Törlés (Ctrl+T)"
        '
        'OkBTN
        '
        Me.OkBTN.Command = Me.Ok_Command
        Me.OkBTN.Delimiter = True
        Me.OkBTN.Text = "Ok (Ctrl+S)"
        Me.OkBTN.ToolTipText = "Ok (Ctrl+S)"
        '
        'CancelBTN
        '
        Me.CancelBTN.Command = Me.Cancel_Command
        Me.CancelBTN.Text = "Mégse"
        Me.CancelBTN.ToolTipText = "Mégse (Esc)"
        '
        'PasteBTN
        '
        Me.PasteBTN.Command = Me.Paste_Command
        Me.PasteBTN.Delimiter = True
        Me.PasteBTN.Text = "Beszúrás (Ctrl+B)"
        Me.PasteBTN.ToolTipText = "Beszúrás (Ctrl+B)"
        '
        'PrintBTN
        '
        Me.PrintBTN.Command = Me.Print_Command
        Me.PrintBTN.Delimiter = True
        Me.PrintBTN.Text = "Nyomtatás (Ctrl+N)"
        Me.PrintBTN.ToolTipText = "Nyomtatás (Ctrl+N)"
        '
        'PrintViewBTN
        '
        Me.PrintViewBTN.Command = Me.PrintView_Command
        '
        'SaveToFileBTN
        '
        Me.SaveToFileBTN.Command = Me.SaveToFile_Command
        '
        'CloseBTN
        '
        Me.CloseBTN.Command = Me.Close_Command
        Me.CloseBTN.Delimiter = True
        Me.CloseBTN.Text = "Bezár"
        Me.CloseBTN.ToolTipText = "Bezár (Esc)"
        '
        'C1CommandDock1
        '
        Me.C1CommandDock1.Controls.Add(Me.Navigator)
        Me.C1CommandDock1.Id = 1
        Me.C1CommandDock1.Location = New System.Drawing.Point(0, 0)
        Me.C1CommandDock1.Name = "C1CommandDock1"
        Me.C1CommandDock1.Size = New System.Drawing.Size(856, 40)
        '
        'MainForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(856, 510)
        Me.Controls.Add(Me.C1CommandDock1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.Name = "MainForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "MainForm"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me._CommandHolder, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1CommandDock1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1CommandDock1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
