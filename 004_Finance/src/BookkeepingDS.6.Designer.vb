Option Strict Off
Option Explicit On

Partial Public Class BookkeepingDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class istSupplierDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Friend ReadOnly Property supp_confirmed_user_TechIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_confirmed_user_TechId
            End Get
        End Property
        
        Friend ReadOnly Property supp_ConfirmedDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_ConfirmedDate
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As istSupplierRow
            Get
                Return CType(Me.Rows(index),istSupplierRow)
            End Get
        End Property
        
        Public Overloads Sub AddistSupplierRow(ByVal row As istSupplierRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Overloads Function AddistSupplierRow( _
                    ByVal supp_supptype_UniId As Integer,  _
                    ByVal supp_paymode_UniId As Integer,  _
                    ByVal supp_curr_UniId As Integer,  _
                    ByVal supp_office_UniId As Integer,  _
                    ByVal supp_user_UniId As Integer,  _
                    ByVal supp_client_UniId As Integer,  _
                    ByVal supp_res_TechId As Integer,  _
                    ByVal supp_supp_UniId_Storno As Integer,  _
                    ByVal supp_Number As String,  _
                    ByVal supp_OriginalNumber As String,  _
                    ByVal supp_Name As String,  _
                    ByVal supp_PostCode As String,  _
                    ByVal supp_City As String,  _
                    ByVal supp_Address As String,  _
                    ByVal supp_country_UniId As Integer,  _
                    ByVal supp_MakeOutDate As Date,  _
                    ByVal supp_OriginalMakeOutDate As Date,  _
                    ByVal supp_FulFilmentDate As Date,  _
                    ByVal supp_DeadlineDate As Date,  _
                    ByVal supp_PaymentDate As Date,  _
                    ByVal supp_TripDateFrom As Date,  _
                    ByVal supp_TripDateTo As Date,  _
                    ByVal supp_Price As Decimal,  _
                    ByVal supp_PriceHUF As Decimal,  _
                    ByVal supp_CurrRateFulFill As Decimal,  _
                    ByVal supp_CurrRatePayment As Decimal,  _
                    ByVal supp_CommentHeader As String,  _
                    ByVal supp_OriginalInvoicePdfFileName As String,  _
                    ByVal supp_Package As Boolean,  _
                    ByVal supp_StornoDate As Date,  _
                    ByVal supp_Delivered As Boolean,  _
                    ByVal supp_DeliveredDate As Date,  _
                    ByVal supp_PositionNumber As String,  _
                    ByVal supp_Generated As Boolean,  _
                    ByVal supp_Premium As Boolean,  _
                    ByVal supp_VATClosed As Boolean,  _
                    ByVal supp_VATDate As Date,  _
                    ByVal supp_office_TechId_Cost As Integer,  _
                    ByVal supp_Verified As Boolean,  _
                    ByVal supp_pretence_UniId As Integer,  _
                    ByVal supp_Detailed As Boolean,  _
                    ByVal supp_VAT_UniId As Integer,  _
                    ByVal supp_NetPrice As Decimal,  _
                    ByVal supp_VATPrice As Decimal,  _
                    ByVal supp_PremiumPrice As Decimal,  _
                    ByVal supp_confirmed_user_TechId As Integer,  _
                    ByVal supp_ConfirmedDate As Date) As istSupplierRow
            Dim rowistSupplierRow As istSupplierRow = CType(Me.NewRow,istSupplierRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, supp_supptype_UniId, supp_paymode_UniId, supp_curr_UniId, supp_office_UniId, supp_user_UniId, supp_client_UniId, supp_res_TechId, supp_supp_UniId_Storno, supp_Number, supp_OriginalNumber, supp_Name, supp_PostCode, supp_City, supp_Address, supp_country_UniId, supp_MakeOutDate, supp_OriginalMakeOutDate, supp_FulFilmentDate, supp_DeadlineDate, supp_PaymentDate, supp_TripDateFrom, supp_TripDateTo, supp_Price, supp_PriceHUF, supp_CurrRateFulFill, supp_CurrRatePayment, supp_CommentHeader, supp_OriginalInvoicePdfFileName, supp_Package, supp_StornoDate, supp_Delivered, supp_DeliveredDate, supp_PositionNumber, supp_Generated, supp_Premium, supp_VATClosed, supp_VATDate, supp_office_TechId_Cost, supp_Verified, supp_pretence_UniId, supp_Detailed, supp_VAT_UniId, supp_NetPrice, supp_VATPrice, supp_PremiumPrice, supp_confirmed_user_TechId, supp_ConfirmedDate}
            rowistSupplierRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowistSupplierRow)
            Return rowistSupplierRow
        End Function
        
        Public Function FindBysupp_UniId(ByVal supp_UniId As Integer) As istSupplierRow
            Return CType(Me.Rows.Find(New Object() {supp_UniId}),istSupplierRow)
        End Function
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istSupplierDataTable = CType(MyBase.Clone,istSupplierDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istSupplierDataTable
        End Function
        
        Friend Sub InitVars()
            Me.columnsupp_UniId = Me.Columns("supp_UniId")
            Me.columnsupp_supptype_UniId = Me.Columns("supp_supptype_UniId")
            Me.columnsupp_paymode_UniId = Me.Columns("supp_paymode_UniId")
            Me.columnsupp_curr_UniId = Me.Columns("supp_curr_UniId")
            Me.columnsupp_office_UniId = Me.Columns("supp_office_UniId")
            Me.columnsupp_user_UniId = Me.Columns("supp_user_UniId")
            Me.columnsupp_client_UniId = Me.Columns("supp_client_UniId")
            Me.columnsupp_res_TechId = Me.Columns("supp_res_TechId")
            Me.columnsupp_supp_UniId_Storno = Me.Columns("supp_supp_UniId_Storno")
            Me.columnsupp_Number = Me.Columns("supp_Number")
            Me.columnsupp_OriginalNumber = Me.Columns("supp_OriginalNumber")
            Me.columnsupp_Name = Me.Columns("supp_Name")
            Me.columnsupp_PostCode = Me.Columns("supp_PostCode")
            Me.columnsupp_City = Me.Columns("supp_City")
            Me.columnsupp_Address = Me.Columns("supp_Address")
            Me.columnsupp_country_UniId = Me.Columns("supp_country_UniId")
            Me.columnsupp_MakeOutDate = Me.Columns("supp_MakeOutDate")
            Me.columnsupp_OriginalMakeOutDate = Me.Columns("supp_OriginalMakeOutDate")
            Me.columnsupp_FulFilmentDate = Me.Columns("supp_FulFilmentDate")
            Me.columnsupp_DeadlineDate = Me.Columns("supp_DeadlineDate")
            Me.columnsupp_PaymentDate = Me.Columns("supp_PaymentDate")
            Me.columnsupp_TripDateFrom = Me.Columns("supp_TripDateFrom")
            Me.columnsupp_TripDateTo = Me.Columns("supp_TripDateTo")
            Me.columnsupp_Price = Me.Columns("supp_Price")
            Me.columnsupp_PriceHUF = Me.Columns("supp_PriceHUF")
            Me.columnsupp_CurrRateFulFill = Me.Columns("supp_CurrRateFulFill")
            Me.columnsupp_CurrRatePayment = Me.Columns("supp_CurrRatePayment")
            Me.columnsupp_CommentHeader = Me.Columns("supp_CommentHeader")
            Me.columnsupp_OriginalInvoicePdfFileName = Me.Columns("supp_OriginalInvoicePdfFileName")
            Me.columnsupp_Package = Me.Columns("supp_Package")
            Me.columnsupp_StornoDate = Me.Columns("supp_StornoDate")
            Me.columnsupp_Delivered = Me.Columns("supp_Delivered")
            Me.columnsupp_DeliveredDate = Me.Columns("supp_DeliveredDate")
            Me.columnsupp_PositionNumber = Me.Columns("supp_PositionNumber")
            Me.columnsupp_Generated = Me.Columns("supp_Generated")
            Me.columnsupp_Premium = Me.Columns("supp_Premium")
            Me.columnsupp_VATClosed = Me.Columns("supp_VATClosed")
            Me.columnsupp_VATDate = Me.Columns("supp_VATDate")
            Me.columnsupp_office_TechId_Cost = Me.Columns("supp_office_TechId_Cost")
            Me.columnsupp_Verified = Me.Columns("supp_Verified")
            Me.columnsupp_pretence_UniId = Me.Columns("supp_pretence_UniId")
            Me.columnsupp_Detailed = Me.Columns("supp_Detailed")
            Me.columnsupp_VAT_UniId = Me.Columns("supp_VAT_UniId")
            Me.columnsupp_NetPrice = Me.Columns("supp_NetPrice")
            Me.columnsupp_VATPrice = Me.Columns("supp_VATPrice")
            Me.columnsupp_PremiumPrice = Me.Columns("supp_PremiumPrice")
            Me.columnsupp_confirmed_user_TechId = Me.Columns("supp_confirmed_user_TechId")
            Me.columnsupp_ConfirmedDate = Me.Columns("supp_ConfirmedDate")
        End Sub
        
        Private Sub InitClass()
            Me.columnsupp_UniId = New Global.System.Data.DataColumn("supp_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnsupp_UniId)
            Me.columnsupp_supptype_UniId = New Global.System.Data.DataColumn("supp_supptype_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnsupp_supptype_UniId)
            Me.columnsupp_paymode_UniId = New Global.System.Data.DataColumn("supp_paymode_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnsupp_paymode_UniId)
            Me.columnsupp_curr_UniId = New Global.System.Data.DataColumn("supp_curr_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnsupp_curr_UniId)
            Me.columnsupp_office_UniId = New Global.System.Data.DataColumn("supp_office_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnsupp_office_UniId)
            Me.columnsupp_user_UniId = New Global.System.Data.DataColumn("supp_user_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnsupp_user_UniId)
            Me.columnsupp_client_UniId = New Global.System.Data.DataColumn("supp_client_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnsupp_client_UniId)
            Me.columnsupp_res_TechId = New Global.System.Data.DataColumn("supp_res_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnsupp_res_TechId)
            Me.columnsupp_supp_UniId_Storno = New Global.System.Data.DataColumn("supp_supp_UniId_Storno", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnsupp_supp_UniId_Storno)
            Me.columnsupp_Number = New Global.System.Data.DataColumn("supp_Number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnsupp_Number)
            Me.columnsupp_OriginalNumber = New Global.System.Data.DataColumn("supp_OriginalNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnsupp_OriginalNumber)
            Me.columnsupp_Name = New Global.System.Data.DataColumn("supp_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnsupp_Name)
            Me.columnsupp_PostCode = New Global.System.Data.DataColumn("supp_PostCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnsupp_PostCode)
            Me.columnsupp_City = New Global.System.Data.DataColumn("supp_City", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnsupp_City)
            Me.columnsupp_Address = New Global.System.Data.DataColumn("supp_Address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnsupp_Address)
            Me.columnsupp_country_UniId = New Global.System.Data.DataColumn("supp_country_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnsupp_country_UniId)
            Me.columnsupp_MakeOutDate = New Global.System.Data.DataColumn("supp_MakeOutDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnsupp_MakeOutDate)
            Me.columnsupp_OriginalMakeOutDate = New Global.System.Data.DataColumn("supp_OriginalMakeOutDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnsupp_OriginalMakeOutDate)
            Me.columnsupp_FulFilmentDate = New Global.System.Data.DataColumn("supp_FulFilmentDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnsupp_FulFilmentDate)
            Me.columnsupp_DeadlineDate = New Global.System.Data.DataColumn("supp_DeadlineDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnsupp_DeadlineDate)
            Me.columnsupp_PaymentDate = New Global.System.Data.DataColumn("supp_PaymentDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnsupp_PaymentDate)
            Me.columnsupp_TripDateFrom = New Global.System.Data.DataColumn("supp_TripDateFrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnsupp_TripDateFrom)
            Me.columnsupp_TripDateTo = New Global.System.Data.DataColumn("supp_TripDateTo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnsupp_TripDateTo)
            Me.columnsupp_Price = New Global.System.Data.DataColumn("supp_Price", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnsupp_Price)
            Me.columnsupp_PriceHUF = New Global.System.Data.DataColumn("supp_PriceHUF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnsupp_PriceHUF)
            Me.columnsupp_CurrRateFulFill = New Global.System.Data.DataColumn("supp_CurrRateFulFill", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnsupp_CurrRateFulFill)
            Me.columnsupp_CurrRatePayment = New Global.System.Data.DataColumn("supp_CurrRatePayment", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnsupp_CurrRatePayment)
            Me.columnsupp_CommentHeader = New Global.System.Data.DataColumn("supp_CommentHeader", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnsupp_CommentHeader)
            Me.columnsupp_OriginalInvoicePdfFileName = New Global.System.Data.DataColumn("supp_OriginalInvoicePdfFileName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnsupp_OriginalInvoicePdfFileName)
            Me.columnsupp_Package = New Global.System.Data.DataColumn("supp_Package", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnsupp_Package)
            Me.columnsupp_StornoDate = New Global.System.Data.DataColumn("supp_StornoDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnsupp_StornoDate)
            Me.columnsupp_Delivered = New Global.System.Data.DataColumn("supp_Delivered", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnsupp_Delivered)
            Me.columnsupp_DeliveredDate = New Global.System.Data.DataColumn("supp_DeliveredDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnsupp_DeliveredDate)
            Me.columnsupp_PositionNumber = New Global.System.Data.DataColumn("supp_PositionNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnsupp_PositionNumber)
            Me.columnsupp_Generated = New Global.System.Data.DataColumn("supp_Generated", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnsupp_Generated)
            Me.columnsupp_Premium = New Global.System.Data.DataColumn("supp_Premium", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnsupp_Premium)
            Me.columnsupp_VATClosed = New Global.System.Data.DataColumn("supp_VATClosed", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnsupp_VATClosed)
            Me.columnsupp_VATDate = New Global.System.Data.DataColumn("supp_VATDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnsupp_VATDate)
            Me.columnsupp_office_TechId_Cost = New Global.System.Data.DataColumn("supp_office_TechId_Cost", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnsupp_office_TechId_Cost)
            Me.columnsupp_Verified = New Global.System.Data.DataColumn("supp_Verified", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnsupp_Verified)
            Me.columnsupp_pretence_UniId = New Global.System.Data.DataColumn("supp_pretence_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnsupp_pretence_UniId)
            Me.columnsupp_Detailed = New Global.System.Data.DataColumn("supp_Detailed", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnsupp_Detailed)
            Me.columnsupp_VAT_UniId = New Global.System.Data.DataColumn("supp_VAT_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnsupp_VAT_UniId)
            Me.columnsupp_NetPrice = New Global.System.Data.DataColumn("supp_NetPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnsupp_NetPrice)
            Me.columnsupp_VATPrice = New Global.System.Data.DataColumn("supp_VATPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnsupp_VATPrice)
            Me.columnsupp_PremiumPrice = New Global.System.Data.DataColumn("supp_PremiumPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnsupp_PremiumPrice)
            Me.columnsupp_confirmed_user_TechId = New Global.System.Data.DataColumn("supp_confirmed_user_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnsupp_confirmed_user_TechId)
            Me.columnsupp_ConfirmedDate = New Global.System.Data.DataColumn("supp_ConfirmedDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnsupp_ConfirmedDate)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("BookkeepingDSKey9", New Global.System.Data.DataColumn() {Me.columnsupp_UniId}, true))
            Me.columnsupp_UniId.AutoIncrement = true
            Me.columnsupp_UniId.AllowDBNull = false
            Me.columnsupp_UniId.ReadOnly = true
            Me.columnsupp_UniId.Unique = true
        End Sub
        
        Public Function NewistSupplierRow() As istSupplierRow
            Return CType(Me.NewRow,istSupplierRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istSupplierRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istSupplierRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent istSupplierRowChanged(Me, New istSupplierRowChangeEvent(CType(e.Row,istSupplierRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent istSupplierRowChanging(Me, New istSupplierRowChangeEvent(CType(e.Row,istSupplierRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent istSupplierRowDeleted(Me, New istSupplierRowChangeEvent(CType(e.Row,istSupplierRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent istSupplierRowDeleting(Me, New istSupplierRowChangeEvent(CType(e.Row,istSupplierRow), e.Action))
        End Sub
        
        Public Sub RemoveistSupplierRow(ByVal row As istSupplierRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class istSupplierRow
        Inherits Global.System.Data.DataRow
        
        Private tableistSupplier As istSupplierDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistSupplier = CType(Me.Table,istSupplierDataTable)
        End Sub
        
        Public Property supp_UniId() As Integer
            Get
                Return CType(Me(Me.tableistSupplier.supp_UniIdColumn),Integer)
            End Get
            Set
                Me(Me.tableistSupplier.supp_UniIdColumn) = value
            End Set
        End Property
        
        Public Property supp_supptype_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistSupplier.supp_supptype_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistSupplier.supp_supptype_UniIdColumn) = value
            End Set
        End Property
        
        Public Property supp_paymode_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistSupplier.supp_paymode_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistSupplier.supp_paymode_UniIdColumn) = value
            End Set
        End Property
        
        Public Property supp_curr_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistSupplier.supp_curr_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistSupplier.supp_curr_UniIdColumn) = value
            End Set
        End Property
        
        Public Property supp_office_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistSupplier.supp_office_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistSupplier.supp_office_UniIdColumn) = value
            End Set
        End Property
        
        Public Property supp_user_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistSupplier.supp_user_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistSupplier.supp_user_UniIdColumn) = value
            End Set
        End Property
        
        Public Property supp_client_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistSupplier.supp_client_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistSupplier.supp_client_UniIdColumn) = value
            End Set
        End Property
        
        Public Property supp_res_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistSupplier.supp_res_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistSupplier.supp_res_TechIdColumn) = value
            End Set
        End Property
        
        Public Property supp_supp_UniId_Storno() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistSupplier.supp_supp_UniId_StornoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistSupplier.supp_supp_UniId_StornoColumn) = value
            End Set
        End Property
        
        Public Property supp_Number() As String
            Get
                Try 
                    Return CType(Me(Me.tableistSupplier.supp_NumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistSupplier.supp_NumberColumn) = value
            End Set
        End Property
        
        Public Property supp_OriginalNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableistSupplier.supp_OriginalNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistSupplier.supp_OriginalNumberColumn) = value
            End Set
        End Property
        
        Public Property supp_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableistSupplier.supp_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistSupplier.supp_NameColumn) = value
            End Set
        End Property
        
        Public Property supp_PostCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableistSupplier.supp_PostCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistSupplier.supp_PostCodeColumn) = value
            End Set
        End Property
        
        Public Property supp_City() As String
            Get
                Try 
                    Return CType(Me(Me.tableistSupplier.supp_CityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistSupplier.supp_CityColumn) = value
            End Set
        End Property
        
        Public Property supp_Address() As String
            Get
                Try 
                    Return CType(Me(Me.tableistSupplier.supp_AddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistSupplier.supp_AddressColumn) = value
            End Set
        End Property
        
        Public Property supp_country_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistSupplier.supp_country_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistSupplier.supp_country_UniIdColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
