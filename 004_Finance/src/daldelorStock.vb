Imports CaltaVik
Imports System.Data.SqlClient

''' <summary>
''' Stock items (istStock): the vouchers and blank forms whose amounts the offices keep in
''' daldelorStockOwn, each with its name and unit price.
''' </summary>
Public Class daldelorStock
    Inherits CaltaVik.DataForm

    ''' <summary>
    ''' Edits stock items through a list box and two text boxes, all bound to ParentView over the
    ''' istStock table, so choosing a name in the list moves both boxes to that row. StockDA reads
    ''' and writes the rows through four stored procedures, and updates and deletes find a row by
    ''' its original stock_UniId. The base form raises _InitializeDataForm, where the adapter is
    ''' handed over ordered by stock_Name. It then raises _Save and _Delete, whose handlers may
    ''' cancel the step.
    ''' </summary>
    Friend WithEvents StockLB As System.Windows.Forms.ListBox
    Friend WithEvents NameLabel As System.Windows.Forms.Label
    Friend WithEvents c_stock_Name As System.Windows.Forms.TextBox
    Friend WithEvents PriceLabel As System.Windows.Forms.Label
    Friend WithEvents n_stock_Price As System.Windows.Forms.TextBox
    Friend WithEvents StockDA As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents StockDS As Finance.StockDS

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        Me.StockDS = New Finance.StockDS
        Me.StockLB = New System.Windows.Forms.ListBox
        Me.NameLabel = New System.Windows.Forms.Label
        Me.c_stock_Name = New System.Windows.Forms.TextBox
        Me.PriceLabel = New System.Windows.Forms.Label
        Me.n_stock_Price = New System.Windows.Forms.TextBox
        Me.StockDA = New System.Data.SqlClient.SqlDataAdapter
        Me.SuspendLayout()
        '
        'ParentView
        '
        Me.ParentView.Table = Me.StockDS.istStock
        '
        'StockLB
        '
        Me.StockLB.DataSource = Me.ParentView
        Me.StockLB.DisplayMember = "stock_Name"
        Me.StockLB.ValueMember = "stock_UniId"
        Me.StockLB.Location = New System.Drawing.Point(8, 6)
        Me.StockLB.Name = "StockLB"
        Me.StockLB.Size = New System.Drawing.Size(240, 264)
        Me.StockLB.TabIndex = 0
        Me.StockLB.Tag = "CONTROL"
        '
        'NameLabel
        '
        Me.NameLabel.Location = New System.Drawing.Point(8, 280)
        Me.NameLabel.Name = "NameLabel"
        Me.NameLabel.Size = New System.Drawing.Size(64, 20)
        Me.NameLabel.Text = "Megnevezés"
        '
        'c_stock_Name
        '
        Me.c_stock_Name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "stock_Name"))
        Me.c_stock_Name.Location = New System.Drawing.Point(80, 278)
        Me.c_stock_Name.MaxLength = 50
        Me.c_stock_Name.Name = "c_stock_Name"
        Me.c_stock_Name.Size = New System.Drawing.Size(168, 20)
        Me.c_stock_Name.TabIndex = 1
        Me.c_stock_Name.Tag = "INPUT-SEARCH"
        '
        'PriceLabel
        '
        Me.PriceLabel.Location = New System.Drawing.Point(8, 306)
        Me.PriceLabel.Name = "PriceLabel"
        Me.PriceLabel.Size = New System.Drawing.Size(64, 20)
        Me.PriceLabel.Text = "Egységár"
        '
        'n_stock_Price
        '
        Me.n_stock_Price.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "stock_Price"))
        Me.n_stock_Price.Location = New System.Drawing.Point(80, 304)
        Me.n_stock_Price.Name = "n_stock_Price"
        Me.n_stock_Price.Size = New System.Drawing.Size(96, 20)
        Me.n_stock_Price.TabIndex = 2
        Me.n_stock_Price.Tag = "INPUT"
        Me.n_stock_Price.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'StockDA
        '
        Me.StockDA.SelectCommand = New SqlCommand("[istStockSP_Select]", Me.Connection)
        Me.StockDA.SelectCommand.CommandType = CommandType.StoredProcedure
        Me.StockDA.InsertCommand = New SqlCommand("[istStockSP_Insert]", Me.Connection)
        Me.StockDA.InsertCommand.CommandType = CommandType.StoredProcedure
        Me.StockDA.InsertCommand.Parameters.Add(New SqlParameter("@stock_Name", SqlDbType.NVarChar, 50, "stock_Name"))
        Me.StockDA.InsertCommand.Parameters.Add(New SqlParameter("@stock_Price", SqlDbType.Money, 8, "stock_Price"))
        Me.StockDA.UpdateCommand = New SqlCommand("[istStockSP_Update]", Me.Connection)
        Me.StockDA.UpdateCommand.CommandType = CommandType.StoredProcedure
        Me.StockDA.UpdateCommand.Parameters.Add(New SqlParameter("@stock_Name", SqlDbType.NVarChar, 50, "stock_Name"))
        Me.StockDA.UpdateCommand.Parameters.Add(New SqlParameter("@stock_Price", SqlDbType.Money, 8, "stock_Price"))
        Me.StockDA.UpdateCommand.Parameters.Add(New SqlParameter("@Original_stock_UniId", SqlDbType.Int, 4, ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "stock_UniId", DataRowVersion.Original, Nothing))
        Me.StockDA.DeleteCommand = New SqlCommand("[istStockSP_Delete]", Me.Connection)
        Me.StockDA.DeleteCommand.CommandType = CommandType.StoredProcedure
        Me.StockDA.DeleteCommand.Parameters.Add(New SqlParameter("@Original_stock_UniId", SqlDbType.Int, 4, ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "stock_UniId", DataRowVersion.Original, Nothing))
        '
        'daldelorStock
        '
        Me.ClientSize = New System.Drawing.Size(256, 334)
        Me.Controls.Add(Me.n_stock_Price)
        Me.Controls.Add(Me.PriceLabel)
        Me.Controls.Add(Me.c_stock_Name)
        Me.Controls.Add(Me.NameLabel)
        Me.Controls.Add(Me.StockLB)
        Me.Name = "daldelorStock"
        Me.Text = "Készletelemek"
        Me.ResumeLayout(False)
    End Sub

    Private Sub daldelorStock__InitializeDataForm() Handles MyBase._InitializeDataForm
        SetNaviButtons(True, True, True, True, False, False, True)
        SetParentDataSource(StockDA, "stock_Name", "")
    End Sub

    ''' <summary>
    ''' Both checks always run before the save is refused, so every invalid box gets its mark in one
    ''' pass. The empty text clears a mark left from an earlier failed attempt.
    ''' </summary>
    Private Sub daldelorStock__Save(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.SaveEventArg) Handles MyBase._Save
        ' The name is required; the price must be a number.
        If c_stock_Name.Text.Trim.Length = 0 Then
            Me.ErrorProvider.SetError(c_stock_Name, Globals.GetMessage(29))
            e.Cancel = True
        Else
            Me.ErrorProvider.SetError(c_stock_Name, "")
        End If
        If Not IsNumeric(n_stock_Price.Text) Then
            Me.ErrorProvider.SetError(n_stock_Price, Globals.GetMessage(29))
            e.Cancel = True
        Else
            Me.ErrorProvider.SetError(n_stock_Price, "")
        End If
    End Sub

    Private Sub daldelorStock__Delete(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.DeleteEventArg) Handles MyBase._Delete
        ' DefaultButton2 makes No the default answer, so pressing Enter keeps the row.
        If MsgBox(Globals.GetMessage(4), MsgBoxStyle.YesNo Or MsgBoxStyle.DefaultButton2 Or MsgBoxStyle.Question, Me.Text) = MsgBoxResult.No Then
            e.Cancel = True
        End If
    End Sub

End Class
