Imports System.Data.SqlClient
Imports CaltaVik

''' <summary>
''' The finances of one record (an invoice, a supplier invoice, an insurance invoice or a
''' booking, as its subclass says): its invoices, supplier invoices, insurance invoices and cash
''' receipts in one list (FinanceInfoDS.FinanceTable), with the paid sum and a printout of the list.
''' ParentId names the record; RefreshGrid reloads it.
''' </summary>
Public MustInherit Class FinanceInfoGrid
    Inherits System.Windows.Forms.UserControl

    Protected WithEvents FinanceInfoDS1 As Finance.FinanceInfoDS
    Protected WithEvents DataGrid1 As System.Windows.Forms.DataGrid
    Protected WithEvents PrintButton As System.Windows.Forms.Button

    Private _ParentId As Integer
    Private _DataClass As CaltaVik.AbstractDataClass
    Private _PriceBaseCurrencyName As String
    Private _PriceBaseCurrUniId As Integer
    Private _ReportFilename As String
    Protected _PrintViewTable As DataTable

    Public Sub New()
        MyBase.New()
        Me.FinanceInfoDS1 = New Finance.FinanceInfoDS
        Me.DataGrid1 = New System.Windows.Forms.DataGrid
        Me.PrintButton = New System.Windows.Forms.Button
        CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        Me.DataGrid1.DataSource = Me.FinanceInfoDS1.FinanceTable
        Me.DataGrid1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGrid1.Name = "DataGrid1"
        Me.DataGrid1.ReadOnly = True
        Me.DataGrid1.CaptionVisible = False
        Me.PrintButton.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PrintButton.Name = "PrintButton"
        Me.PrintButton.Text = "Nyomtatás"
        Me.Controls.Add(Me.DataGrid1)
        Me.Controls.Add(Me.PrintButton)
        CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
    End Sub

#Region " Properties "

    ''' <summary>The record whose finances are shown; 0 or less empties the list.</summary>
    Public Property ParentId() As Integer
        Get
            Return _ParentId
        End Get
        Set(ByVal Value As Integer)
            _ParentId = Value
            If Value <= 0 Then
                FinanceInfoDS1.FinanceTable.Clear()
                _DataClass = Nothing
            End If
        End Set
    End Property

    Public Property PriceBaseCurrencyName() As String
        Get
            Return _PriceBaseCurrencyName
        End Get
        Set(ByVal Value As String)
            _PriceBaseCurrencyName = Value
        End Set
    End Property

    Public Property PriceBaseCurrUniId() As Integer
        Get
            Return _PriceBaseCurrUniId
        End Get
        Set(ByVal Value As Integer)
            _PriceBaseCurrUniId = Value
        End Set
    End Property

    ''' <summary>The table the printout reads; TransferDataToPrintDS fills it from the list.</summary>
    Public Property PrintViewTable() As DataTable
        Get
            Return _PrintViewTable
        End Get
        Set(ByVal Value As DataTable)
            _PrintViewTable = Value
        End Set
    End Property

    ''' <summary>The report file the print button opens.</summary>
    Public Property ReportFilename() As String
        Get
            Return _ReportFilename
        End Get
        Set(ByVal Value As String)
            _ReportFilename = Value
        End Set
    End Property

    ''' <summary>The record's data class, made by CreateNewDataClass at the last refresh.</summary>
    Public ReadOnly Property DataClass() As CaltaVik.AbstractDataClass
        Get
            Return _DataClass
        End Get
    End Property

#End Region

#Region " Overridable "

    Protected MustOverride Function CreateNewDataClass(ByVal sql_conn As SqlConnection) As CaltaVik.AbstractDataClass

    Protected Overridable Function LoadCashreceiptTable() As DataTable
        Return Nothing
    End Function

    Protected Overridable Function LoadInvoiceTable() As DataTable
        Return Nothing
    End Function

    Protected Overridable Function LoadSupplierTable() As DataTable
        Return Nothing
    End Function

    Protected Overridable Function LoadInsuranceInvoiceTable() As DataTable
        Return Nothing
    End Function

    ''' <summary>
    ''' The sign of the cash receipts: 1 where money coming in pays the record, -1 where money
    ''' going out does (supplier invoices).
    ''' </summary>
    Protected Overridable Function GetSzorzoValue() As Short
        Return 1
    End Function

    ''' <summary>Copies the list into PrintViewTable, when there is one.</summary>
    Protected Overridable Sub TransferDataToPrintDS()
        If IsNothing(_PrintViewTable) Then Exit Sub
        _PrintViewTable.Rows.Clear()
        For Each row As DataRow In FinanceInfoDS1.FinanceTable.Rows
            _PrintViewTable.ImportRow(row)
        Next
    End Sub

#End Region

    ''' <summary>Reloads the record's invoices and payments.</summary>
    Public Sub RefreshGrid()
        FinanceInfoDS1.FinanceTable.Clear()
        If _ParentId <= 0 Then Exit Sub
        _DataClass = CreateNewDataClass(New SqlConnection(Globals.ConnectionString))
        AddRows(LoadInvoiceTable(), "Számla", "inv_UniId", "inv_Number", "inv_MakeOutDate", "inv_Price", 1)
        AddRows(LoadSupplierTable(), "Szállítói számla", "supp_UniId", "supp_Number", "supp_MakeOutDate", "supp_Price", 1)
        AddRows(LoadInsuranceInvoiceTable(), "Biztosítási számla", "insinv_UniId", "insinv_Number", "insinv_MakeOutDate", "insinv_Price", 1)
        AddRows(LoadCashreceiptTable(), "Pénztárbizonylat", "cashrec_UniId", "cashrec_Number", "cashrec_Date", "cashrec_PriceSum", GetSzorzoValue())
        TransferDataToPrintDS()
    End Sub

    Private Sub AddRows(ByVal Source As DataTable, ByVal Type As String, ByVal IdCol As String, ByVal NumberCol As String, ByVal DateCol As String, ByVal PriceCol As String, ByVal Sign As Short)
        If IsNothing(Source) Then Exit Sub
        For Each r As DataRow In Source.Rows
            Dim row As FinanceInfoDS.FinanceTableRow = FinanceInfoDS1.FinanceTable.NewFinanceTableRow()
            row.fin_Type = Type
            If Source.Columns.Contains("invtype_Name") Then row.fin_Type = r("invtype_Name").ToString
            If Source.Columns.Contains("supptype_Name") Then row.fin_Type = r("supptype_Name").ToString
            If Source.Columns.Contains("tokentype_Name") AndAlso Not IsDBNull(r("tokentype_Name")) Then row.fin_Type = Type & " (" & r("tokentype_Name").ToString & ")"
            row.fin_UniId = CInt(r(IdCol))
            row.fin_Number = r(NumberCol).ToString
            If Not IsDBNull(r(DateCol)) Then row.fin_Date = CDate(r(DateCol))
            Dim Price As Decimal = IIf(IsDBNull(r(PriceCol)), 0D, r(PriceCol))
            ' A receipt of an out register counts against the record.
            If Source.Columns.Contains("cashreg_InOut") AndAlso Not IsDBNull(r("cashreg_InOut")) AndAlso Not CBool(r("cashreg_InOut")) Then Price = -Price
            row.fin_Price = Price * Sign
            row.curr_Name = r("curr_Name").ToString
            row.res_TechId = 0
            FinanceInfoDS1.FinanceTable.AddFinanceTableRow(row)
        Next
    End Sub

    ''' <summary>The paid sum of the record, incomes and/or outgoings.</summary>
    Public Function PayedSum(ByVal income As Boolean, ByVal outcome As Boolean) As Decimal
        If IsNothing(_DataClass) Then Return 0
        Return _DataClass.PayedSum(income, outcome)
    End Function

    Private Sub PrintButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrintButton.Click
        If IsNothing(_ReportFilename) OrElse _ReportFilename.Length = 0 OrElse IsNothing(_PrintViewTable) OrElse IsNothing(_PrintViewTable.DataSet) Then Exit Sub
        TransferDataToPrintDS()
        Dim PV As New daldelorPrintView(_ReportFilename, _PrintViewTable.DataSet)
        PV.Print()
    End Sub

End Class
