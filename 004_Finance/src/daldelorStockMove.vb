Imports System.Data.SqlClient
Imports CaltaVik

''' <summary>
''' Stock movements (istStockMove): every receipt, issue and correction that daldelorStockOwn
''' records through istStockMoveSP_Insert, newest first, with the item, the kind of move, the
''' office and the user. The list is read only; moves are made on the stock screen.
''' </summary>
Public Class daldelorStockMove
    Inherits CaltaVik.DataForm

    Friend WithEvents StockMoveGrid As System.Windows.Forms.DataGrid
    Friend WithEvents StockMoveDA As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents StockMoveTable As System.Data.DataTable

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        Me.StockMoveTable = New System.Data.DataTable("istStockMove")
        Me.StockMoveGrid = New System.Windows.Forms.DataGrid
        Me.StockMoveDA = New System.Data.SqlClient.SqlDataAdapter
        CType(Me.StockMoveGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'StockMoveTable
        '
        Me.StockMoveTable.Columns.Add("stockmove_UniId", GetType(Integer))
        Me.StockMoveTable.Columns.Add("stockmove_Date", GetType(Date))
        Me.StockMoveTable.Columns.Add("stock_Name", GetType(String))
        Me.StockMoveTable.Columns.Add("stockmovetype_Name", GetType(String))
        Me.StockMoveTable.Columns.Add("stockmove_Amount", GetType(Integer))
        Me.StockMoveTable.Columns.Add("office_Name", GetType(String))
        Me.StockMoveTable.Columns.Add("user_Name", GetType(String))
        Me.StockMoveTable.Columns.Add("stockmove_Comment", GetType(String))
        ' The list is read only (under Mono an empty grid on a list that allows new rows edits a row it hasn't got).
        Me.ParentView.AllowNew = False
        Me.ParentView.Table = Me.StockMoveTable
        '
        'StockMoveGrid
        '
        Me.StockMoveGrid.CaptionText = "Készlet mozgás"
        Me.StockMoveGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StockMoveGrid.Name = "StockMoveGrid"
        Me.StockMoveGrid.ReadOnly = True
        Me.StockMoveGrid.TabIndex = 0
        Me.StockMoveGrid.Tag = "CONTROL"
        '
        'StockMoveDA
        '
        Me.StockMoveDA.SelectCommand = New SqlCommand("SELECT stockmove_UniId, stockmove_Date, stock_Name, stockmovetype_Name, stockmove_Amount, office_Name, user_Name, stockmove_Comment " & _
            "FROM istStockMove " & _
            "LEFT OUTER JOIN istStock ON stock_UniId = stockmove_stock_UniId " & _
            "LEFT OUTER JOIN istStockMoveType ON stockmovetype_UniId = stockmove_stockmovetype_UniId " & _
            "LEFT OUTER JOIN istOffice ON office_TechId = stockmove_office_TechId AND office_SysActive = 1 " & _
            "LEFT OUTER JOIN istUser ON user_TechId = stockmove_user_TechId AND user_SysActive = 1", Me.Connection)
        '
        'daldelorStockMove
        '
        Me.ClientSize = New System.Drawing.Size(640, 360)
        Me.Controls.Add(Me.StockMoveGrid)
        Me.Name = "daldelorStockMove"
        Me.Text = "Készlet mozgás"
        CType(Me.StockMoveGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
    End Sub

    Private Sub daldelorStockMove__InitializeDataForm() Handles MyBase._InitializeDataForm
        SetNaviButtons(True, False, False, False, False, False, True)
        SetParentDataSource(StockMoveDA, "stockmove_Date DESC", "")
        ' Bound once the moves are read (Mono: a grid bound to the empty list as they come keeps to row 1 for good), and only
        ' while there are moves: empty, the screen's only control, it ended the program on Tab.
        ShowListWhileBrowsing(StockMoveGrid, Me)
    End Sub

End Class
