Option Strict Off
Option Explicit On

Partial Public Class PrintViewDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class isvAccountVista_InvoiceDetailRow
        Inherits Global.System.Data.DataRow
        
        Private tableisvAccountVista_InvoiceDetail As isvAccountVista_InvoiceDetailDataTable
        
        Public Property inv_FulfilmentDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvAccountVista_InvoiceDetail.inv_FulfilmentDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvAccountVista_InvoiceDetail.inv_FulfilmentDateColumn) = value
            End Set
        End Property
        
        Public Property Destination() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvAccountVista_InvoiceDetail.DestinationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvAccountVista_InvoiceDetail.DestinationColumn) = value
            End Set
        End Property
        
        Public Property catalog_Code() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvAccountVista_InvoiceDetail.catalog_CodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvAccountVista_InvoiceDetail.catalog_CodeColumn) = value
            End Set
        End Property
        
        Public Property SupplyPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvAccountVista_InvoiceDetail.SupplyPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvAccountVista_InvoiceDetail.SupplyPriceColumn) = value
            End Set
        End Property
        
        Public Property pretence_LedgerNumInterior() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvAccountVista_InvoiceDetail.pretence_LedgerNumInteriorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvAccountVista_InvoiceDetail.pretence_LedgerNumInteriorColumn) = value
            End Set
        End Property
        
        Public Property inv_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvAccountVista_InvoiceDetail.inv_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvAccountVista_InvoiceDetail.inv_NameColumn) = value
            End Set
        End Property
        
        Public Property client_Code() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvAccountVista_InvoiceDetail.client_CodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvAccountVista_InvoiceDetail.client_CodeColumn) = value
            End Set
        End Property
        
        Public Property Szallito() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvAccountVista_InvoiceDetail.SzallitoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvAccountVista_InvoiceDetail.SzallitoColumn) = value
            End Set
        End Property
        
        Public Property prog_Code() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvAccountVista_InvoiceDetail.prog_CodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvAccountVista_InvoiceDetail.prog_CodeColumn) = value
            End Set
        End Property
        
        Public Property res_Several() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvAccountVista_InvoiceDetail.res_SeveralColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvAccountVista_InvoiceDetail.res_SeveralColumn) = value
            End Set
        End Property
        
        Public Property KiallitasDatuma() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvAccountVista_InvoiceDetail.KiallitasDatumaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvAccountVista_InvoiceDetail.KiallitasDatumaColumn) = value
            End Set
        End Property
        
        Public Function Isinvdet_NetPriceNull() As Boolean
            Return Me.IsNull(Me.tableisvAccountVista_InvoiceDetail.invdet_NetPriceColumn)
        End Function
        
        Public Sub Setinvdet_NetPriceNull()
            Me(Me.tableisvAccountVista_InvoiceDetail.invdet_NetPriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinvdet_GrossPriceNull() As Boolean
            Return Me.IsNull(Me.tableisvAccountVista_InvoiceDetail.invdet_GrossPriceColumn)
        End Function
        
        Public Sub Setinvdet_GrossPriceNull()
            Me(Me.tableisvAccountVista_InvoiceDetail.invdet_GrossPriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsVATNull() As Boolean
            Return Me.IsNull(Me.tableisvAccountVista_InvoiceDetail.VATColumn)
        End Function
        
        Public Sub SetVATNull()
            Me(Me.tableisvAccountVista_InvoiceDetail.VATColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscurr_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvAccountVista_InvoiceDetail.curr_NameColumn)
        End Function
        
        Public Sub Setcurr_NameNull()
            Me(Me.tableisvAccountVista_InvoiceDetail.curr_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_FulfilmentDateNull() As Boolean
            Return Me.IsNull(Me.tableisvAccountVista_InvoiceDetail.inv_FulfilmentDateColumn)
        End Function
        
        Public Sub Setinv_FulfilmentDateNull()
            Me(Me.tableisvAccountVista_InvoiceDetail.inv_FulfilmentDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDestinationNull() As Boolean
            Return Me.IsNull(Me.tableisvAccountVista_InvoiceDetail.DestinationColumn)
        End Function
        
        Public Sub SetDestinationNull()
            Me(Me.tableisvAccountVista_InvoiceDetail.DestinationColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscatalog_CodeNull() As Boolean
            Return Me.IsNull(Me.tableisvAccountVista_InvoiceDetail.catalog_CodeColumn)
        End Function
        
        Public Sub Setcatalog_CodeNull()
            Me(Me.tableisvAccountVista_InvoiceDetail.catalog_CodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSupplyPriceNull() As Boolean
            Return Me.IsNull(Me.tableisvAccountVista_InvoiceDetail.SupplyPriceColumn)
        End Function
        
        Public Sub SetSupplyPriceNull()
            Me(Me.tableisvAccountVista_InvoiceDetail.SupplyPriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Ispretence_LedgerNumInteriorNull() As Boolean
            Return Me.IsNull(Me.tableisvAccountVista_InvoiceDetail.pretence_LedgerNumInteriorColumn)
        End Function
        
        Public Sub Setpretence_LedgerNumInteriorNull()
            Me(Me.tableisvAccountVista_InvoiceDetail.pretence_LedgerNumInteriorColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvAccountVista_InvoiceDetail.inv_NameColumn)
        End Function
        
        Public Sub Setinv_NameNull()
            Me(Me.tableisvAccountVista_InvoiceDetail.inv_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_CodeNull() As Boolean
            Return Me.IsNull(Me.tableisvAccountVista_InvoiceDetail.client_CodeColumn)
        End Function
        
        Public Sub Setclient_CodeNull()
            Me(Me.tableisvAccountVista_InvoiceDetail.client_CodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsSzallitoNull() As Boolean
            Return Me.IsNull(Me.tableisvAccountVista_InvoiceDetail.SzallitoColumn)
        End Function
        
        Public Sub SetSzallitoNull()
            Me(Me.tableisvAccountVista_InvoiceDetail.SzallitoColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isprog_CodeNull() As Boolean
            Return Me.IsNull(Me.tableisvAccountVista_InvoiceDetail.prog_CodeColumn)
        End Function
        
        Public Sub Setprog_CodeNull()
            Me(Me.tableisvAccountVista_InvoiceDetail.prog_CodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isres_SeveralNull() As Boolean
            Return Me.IsNull(Me.tableisvAccountVista_InvoiceDetail.res_SeveralColumn)
        End Function
        
        Public Sub Setres_SeveralNull()
            Me(Me.tableisvAccountVista_InvoiceDetail.res_SeveralColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKiallitasDatumaNull() As Boolean
            Return Me.IsNull(Me.tableisvAccountVista_InvoiceDetail.KiallitasDatumaColumn)
        End Function
        
        Public Sub SetKiallitasDatumaNull()
            Me(Me.tableisvAccountVista_InvoiceDetail.KiallitasDatumaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class isvAccountVista_InvoiceDetailRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As isvAccountVista_InvoiceDetailRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As isvAccountVista_InvoiceDetailRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As isvAccountVista_InvoiceDetailRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class isvAccountVista_SupplierDetailDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnsupp_Name As Global.System.Data.DataColumn
        
        Private columnclient_Code As Global.System.Data.DataColumn
        
        Private columnpretence_LedgerNumInterior As Global.System.Data.DataColumn
        
        Private columnsupp_Price As Global.System.Data.DataColumn
        
        Private columnsupp_NetPrice As Global.System.Data.DataColumn
        
        Private columnsupp_VATPrice As Global.System.Data.DataColumn
        
        Private columncurr_Name As Global.System.Data.DataColumn
        
        Private columnProgramCode As Global.System.Data.DataColumn
        
        Private columncountry_NameHun As Global.System.Data.DataColumn
        
        Private columnIktatasDatuma As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("isvAccountVista_SupplierDetail")
            Me.InitClass
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            If (table.CaseSensitive<>table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString<>table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace<>table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub
        
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Event isvAccountVista_SupplierDetailRowChanged As isvAccountVista_SupplierDetailRowChangeEventHandler
        
        Public Event isvAccountVista_SupplierDetailRowChanging As isvAccountVista_SupplierDetailRowChangeEventHandler
        
        Public Event isvAccountVista_SupplierDetailRowDeleted As isvAccountVista_SupplierDetailRowChangeEventHandler
        
        Public Event isvAccountVista_SupplierDetailRowDeleting As isvAccountVista_SupplierDetailRowChangeEventHandler
        
        Friend ReadOnly Property supp_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_Name
            End Get
        End Property
        
        Friend ReadOnly Property client_CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclient_Code
            End Get
        End Property
        
        Friend ReadOnly Property pretence_LedgerNumInteriorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpretence_LedgerNumInterior
            End Get
        End Property
        
        Friend ReadOnly Property supp_PriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_Price
            End Get
        End Property
        
        Friend ReadOnly Property supp_NetPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_NetPrice
            End Get
        End Property
        
        Friend ReadOnly Property supp_VATPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_VATPrice
            End Get
        End Property
        
        Friend ReadOnly Property curr_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurr_Name
            End Get
        End Property
        
        Friend ReadOnly Property ProgramCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProgramCode
            End Get
        End Property
        
        Friend ReadOnly Property country_NameHunColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncountry_NameHun
            End Get
        End Property
        
        Friend ReadOnly Property IktatasDatumaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIktatasDatuma
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As isvAccountVista_SupplierDetailRow
            Get
                Return CType(Me.Rows(index),isvAccountVista_SupplierDetailRow)
            End Get
        End Property
        
        Public Overloads Sub AddisvAccountVista_SupplierDetailRow(ByVal row As isvAccountVista_SupplierDetailRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Overloads Function AddisvAccountVista_SupplierDetailRow( _
                    ByVal supp_Name As String,  _
                    ByVal client_Code As String,  _
                    ByVal pretence_LedgerNumInterior As String,  _
                    ByVal supp_Price As Decimal,  _
                    ByVal supp_NetPrice As Decimal,  _
                    ByVal supp_VATPrice As Decimal,  _
                    ByVal curr_Name As String,  _
                    ByVal ProgramCode As String,  _
                    ByVal country_NameHun As String,  _
                    ByVal IktatasDatuma As Date) As isvAccountVista_SupplierDetailRow
            Dim rowisvAccountVista_SupplierDetailRow As isvAccountVista_SupplierDetailRow = CType(Me.NewRow,isvAccountVista_SupplierDetailRow)
            Dim columnValuesArray() As Object = New Object() {supp_Name, client_Code, pretence_LedgerNumInterior, supp_Price, supp_NetPrice, supp_VATPrice, curr_Name, ProgramCode, country_NameHun, IktatasDatuma}
            rowisvAccountVista_SupplierDetailRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowisvAccountVista_SupplierDetailRow)
            Return rowisvAccountVista_SupplierDetailRow
        End Function
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As isvAccountVista_SupplierDetailDataTable = CType(MyBase.Clone,isvAccountVista_SupplierDetailDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New isvAccountVista_SupplierDetailDataTable
        End Function
        
        Friend Sub InitVars()
            Me.columnsupp_Name = MyBase.Columns("supp_Name")
            Me.columnclient_Code = MyBase.Columns("client_Code")
            Me.columnpretence_LedgerNumInterior = MyBase.Columns("pretence_LedgerNumInterior")
            Me.columnsupp_Price = MyBase.Columns("supp_Price")
            Me.columnsupp_NetPrice = MyBase.Columns("supp_NetPrice")
            Me.columnsupp_VATPrice = MyBase.Columns("supp_VATPrice")
            Me.columncurr_Name = MyBase.Columns("curr_Name")
            Me.columnProgramCode = MyBase.Columns("ProgramCode")
            Me.columncountry_NameHun = MyBase.Columns("country_NameHun")
            Me.columnIktatasDatuma = MyBase.Columns("IktatasDatuma")
        End Sub
        
        Private Sub InitClass()
            Me.columnsupp_Name = New Global.System.Data.DataColumn("supp_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_Name)
            Me.columnclient_Code = New Global.System.Data.DataColumn("client_Code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_Code)
            Me.columnpretence_LedgerNumInterior = New Global.System.Data.DataColumn("pretence_LedgerNumInterior", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpretence_LedgerNumInterior)
            Me.columnsupp_Price = New Global.System.Data.DataColumn("supp_Price", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_Price)
            Me.columnsupp_NetPrice = New Global.System.Data.DataColumn("supp_NetPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_NetPrice)
            Me.columnsupp_VATPrice = New Global.System.Data.DataColumn("supp_VATPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_VATPrice)
            Me.columncurr_Name = New Global.System.Data.DataColumn("curr_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurr_Name)
            Me.columnProgramCode = New Global.System.Data.DataColumn("ProgramCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProgramCode)
            Me.columncountry_NameHun = New Global.System.Data.DataColumn("country_NameHun", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncountry_NameHun)
            Me.columnIktatasDatuma = New Global.System.Data.DataColumn("IktatasDatuma", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIktatasDatuma)
            Me.columnclient_Code.ReadOnly = true
            Me.columnProgramCode.ReadOnly = true
        End Sub
        
        Public Function NewisvAccountVista_SupplierDetailRow() As isvAccountVista_SupplierDetailRow
            Return CType(Me.NewRow,isvAccountVista_SupplierDetailRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New isvAccountVista_SupplierDetailRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(isvAccountVista_SupplierDetailRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent isvAccountVista_SupplierDetailRowChanged(Me, New isvAccountVista_SupplierDetailRowChangeEvent(CType(e.Row,isvAccountVista_SupplierDetailRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent isvAccountVista_SupplierDetailRowChanging(Me, New isvAccountVista_SupplierDetailRowChangeEvent(CType(e.Row,isvAccountVista_SupplierDetailRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent isvAccountVista_SupplierDetailRowDeleted(Me, New isvAccountVista_SupplierDetailRowChangeEvent(CType(e.Row,isvAccountVista_SupplierDetailRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent isvAccountVista_SupplierDetailRowDeleting(Me, New isvAccountVista_SupplierDetailRowChangeEvent(CType(e.Row,isvAccountVista_SupplierDetailRow), e.Action))
        End Sub
        
        Public Sub RemoveisvAccountVista_SupplierDetailRow(ByVal row As isvAccountVista_SupplierDetailRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class isvAccountVista_SupplierDetailRow
        Inherits Global.System.Data.DataRow
        
        Private tableisvAccountVista_SupplierDetail As isvAccountVista_SupplierDetailDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableisvAccountVista_SupplierDetail = CType(Me.Table,isvAccountVista_SupplierDetailDataTable)
        End Sub
        
        Public Property supp_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvAccountVista_SupplierDetail.supp_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvAccountVista_SupplierDetail.supp_NameColumn) = value
            End Set
        End Property
        
        Public Property client_Code() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvAccountVista_SupplierDetail.client_CodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvAccountVista_SupplierDetail.client_CodeColumn) = value
            End Set
        End Property
        
        Public Property pretence_LedgerNumInterior() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvAccountVista_SupplierDetail.pretence_LedgerNumInteriorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvAccountVista_SupplierDetail.pretence_LedgerNumInteriorColumn) = value
            End Set
        End Property
        
        Public Property supp_Price() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvAccountVista_SupplierDetail.supp_PriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvAccountVista_SupplierDetail.supp_PriceColumn) = value
            End Set
        End Property
        
        Public Property supp_NetPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvAccountVista_SupplierDetail.supp_NetPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvAccountVista_SupplierDetail.supp_NetPriceColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
