Option Strict Off
Option Explicit On


Partial Public Class PrintViewDS
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class isvInsuranceInvoiceDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private Sub InitClass()
            Me.columninsinv_UniId = New Global.System.Data.DataColumn("insinv_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsinv_UniId)
            Me.columninsinv_SysActive = New Global.System.Data.DataColumn("insinv_SysActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsinv_SysActive)
            Me.columninsinv_Name = New Global.System.Data.DataColumn("insinv_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsinv_Name)
            Me.columninsinv_Postcode = New Global.System.Data.DataColumn("insinv_Postcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsinv_Postcode)
            Me.columninsinv_City = New Global.System.Data.DataColumn("insinv_City", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsinv_City)
            Me.columninsinv_Address = New Global.System.Data.DataColumn("insinv_Address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsinv_Address)
            Me.columninsinv_country_UniId = New Global.System.Data.DataColumn("insinv_country_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsinv_country_UniId)
            Me.columninsinv_MakeOutDate = New Global.System.Data.DataColumn("insinv_MakeOutDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsinv_MakeOutDate)
            Me.columninsinv_FulfilmentDateFrom = New Global.System.Data.DataColumn("insinv_FulfilmentDateFrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsinv_FulfilmentDateFrom)
            Me.columninsinv_FulfilmentDateTo = New Global.System.Data.DataColumn("insinv_FulfilmentDateTo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsinv_FulfilmentDateTo)
            Me.columninsinv_DeadlineDate = New Global.System.Data.DataColumn("insinv_DeadlineDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsinv_DeadlineDate)
            Me.columninsinv_PaymentDate = New Global.System.Data.DataColumn("insinv_PaymentDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsinv_PaymentDate)
            Me.columninsinv_StornoDate = New Global.System.Data.DataColumn("insinv_StornoDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsinv_StornoDate)
            Me.columninsinv_Printed = New Global.System.Data.DataColumn("insinv_Printed", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsinv_Printed)
            Me.columninsinv_PrintCount = New Global.System.Data.DataColumn("insinv_PrintCount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsinv_PrintCount)
            Me.columninsinv_Storno = New Global.System.Data.DataColumn("insinv_Storno", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsinv_Storno)
            Me.columninsinv_Comment = New Global.System.Data.DataColumn("insinv_Comment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsinv_Comment)
            Me.columninsinv_StornoNumber = New Global.System.Data.DataColumn("insinv_StornoNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsinv_StornoNumber)
            Me.columninsinv_Number = New Global.System.Data.DataColumn("insinv_Number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsinv_Number)
            Me.columninsinv_office_TechId = New Global.System.Data.DataColumn("insinv_office_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsinv_office_TechId)
            Me.columninsinv_user_TechId = New Global.System.Data.DataColumn("insinv_user_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsinv_user_TechId)
            Me.columninsinv_payment_UniId = New Global.System.Data.DataColumn("insinv_payment_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsinv_payment_UniId)
            Me.columninsinv_Price = New Global.System.Data.DataColumn("insinv_Price", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsinv_Price)
            Me.columninsinv_insco_TechId = New Global.System.Data.DataColumn("insinv_insco_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsinv_insco_TechId)
            Me.columninsinv_Paid = New Global.System.Data.DataColumn("insinv_Paid", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsinv_Paid)
            Me.columninsinv_curr_UniId = New Global.System.Data.DataColumn("insinv_curr_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsinv_curr_UniId)
            Me.columnpaymode_UniId = New Global.System.Data.DataColumn("paymode_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpaymode_UniId)
            Me.columnpaymode_SysActive = New Global.System.Data.DataColumn("paymode_SysActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpaymode_SysActive)
            Me.columnpaymode_NameHun = New Global.System.Data.DataColumn("paymode_NameHun", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpaymode_NameHun)
            Me.columnpaymode_NameEng = New Global.System.Data.DataColumn("paymode_NameEng", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpaymode_NameEng)
            Me.columnpaymode_NameGer = New Global.System.Data.DataColumn("paymode_NameGer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpaymode_NameGer)
            Me.columnpaymode_NameFr = New Global.System.Data.DataColumn("paymode_NameFr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpaymode_NameFr)
            Me.columnPartner = New Global.System.Data.DataColumn("Partner", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartner)
            Me.columnFizetesiHatarido = New Global.System.Data.DataColumn("FizetesiHatarido", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFizetesiHatarido)
            Me.columnFizetesiDatum = New Global.System.Data.DataColumn("FizetesiDatum", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFizetesiDatum)
            Me.columnkoveteles = New Global.System.Data.DataColumn("koveteles", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkoveteles)
            Me.columnSzamlaszam = New Global.System.Data.DataColumn("Szamlaszam", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSzamlaszam)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PrintViewDSKey13", New Global.System.Data.DataColumn() {Me.columninsinv_UniId, Me.columnpaymode_UniId}, false))
            Me.columninsinv_UniId.AutoIncrement = true
            Me.columninsinv_UniId.AllowDBNull = false
            Me.columninsinv_UniId.ReadOnly = true
            Me.columnpaymode_UniId.AutoIncrement = true
            Me.columnpaymode_UniId.ReadOnly = true
            Me.columnkoveteles.ReadOnly = true
        End Sub
        
        Public Function NewisvInsuranceInvoiceRow() As isvInsuranceInvoiceRow
            Return CType(Me.NewRow,isvInsuranceInvoiceRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New isvInsuranceInvoiceRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(isvInsuranceInvoiceRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent isvInsuranceInvoiceRowChanged(Me, New isvInsuranceInvoiceRowChangeEvent(CType(e.Row,isvInsuranceInvoiceRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent isvInsuranceInvoiceRowChanging(Me, New isvInsuranceInvoiceRowChangeEvent(CType(e.Row,isvInsuranceInvoiceRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent isvInsuranceInvoiceRowDeleted(Me, New isvInsuranceInvoiceRowChangeEvent(CType(e.Row,isvInsuranceInvoiceRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent isvInsuranceInvoiceRowDeleting(Me, New isvInsuranceInvoiceRowChangeEvent(CType(e.Row,isvInsuranceInvoiceRow), e.Action))
        End Sub
        
        Public Sub RemoveisvInsuranceInvoiceRow(ByVal row As isvInsuranceInvoiceRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class isvInsuranceInvoiceRow
        Inherits Global.System.Data.DataRow
        
        Private tableisvInsuranceInvoice As isvInsuranceInvoiceDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableisvInsuranceInvoice = CType(Me.Table,isvInsuranceInvoiceDataTable)
        End Sub
        
        Public Property insinv_UniId() As Integer
            Get
                Return CType(Me(Me.tableisvInsuranceInvoice.insinv_UniIdColumn),Integer)
            End Get
            Set
                Me(Me.tableisvInsuranceInvoice.insinv_UniIdColumn) = value
            End Set
        End Property
        
        Public Property insinv_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvInsuranceInvoice.insinv_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsuranceInvoice.insinv_SysActiveColumn) = value
            End Set
        End Property
        
        Public Property insinv_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInsuranceInvoice.insinv_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsuranceInvoice.insinv_NameColumn) = value
            End Set
        End Property
        
        Public Property insinv_Postcode() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInsuranceInvoice.insinv_PostcodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsuranceInvoice.insinv_PostcodeColumn) = value
            End Set
        End Property
        
        Public Property insinv_City() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInsuranceInvoice.insinv_CityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsuranceInvoice.insinv_CityColumn) = value
            End Set
        End Property
        
        Public Property insinv_Address() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInsuranceInvoice.insinv_AddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsuranceInvoice.insinv_AddressColumn) = value
            End Set
        End Property
        
        Public Property insinv_country_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInsuranceInvoice.insinv_country_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsuranceInvoice.insinv_country_UniIdColumn) = value
            End Set
        End Property
        
        Public Property insinv_MakeOutDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvInsuranceInvoice.insinv_MakeOutDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsuranceInvoice.insinv_MakeOutDateColumn) = value
            End Set
        End Property
        
        Public Property insinv_FulfilmentDateFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvInsuranceInvoice.insinv_FulfilmentDateFromColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsuranceInvoice.insinv_FulfilmentDateFromColumn) = value
            End Set
        End Property
        
        Public Property insinv_FulfilmentDateTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvInsuranceInvoice.insinv_FulfilmentDateToColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsuranceInvoice.insinv_FulfilmentDateToColumn) = value
            End Set
        End Property
        
        Public Property insinv_DeadlineDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvInsuranceInvoice.insinv_DeadlineDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsuranceInvoice.insinv_DeadlineDateColumn) = value
            End Set
        End Property
        
        Public Property insinv_PaymentDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvInsuranceInvoice.insinv_PaymentDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsuranceInvoice.insinv_PaymentDateColumn) = value
            End Set
        End Property
        
        Public Property insinv_StornoDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvInsuranceInvoice.insinv_StornoDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsuranceInvoice.insinv_StornoDateColumn) = value
            End Set
        End Property
        
        Public Property insinv_Printed() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvInsuranceInvoice.insinv_PrintedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsuranceInvoice.insinv_PrintedColumn) = value
            End Set
        End Property
        
        Public Property insinv_PrintCount() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInsuranceInvoice.insinv_PrintCountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsuranceInvoice.insinv_PrintCountColumn) = value
            End Set
        End Property
        
        Public Property insinv_Storno() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvInsuranceInvoice.insinv_StornoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsuranceInvoice.insinv_StornoColumn) = value
            End Set
        End Property
        
        Public Property insinv_Comment() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInsuranceInvoice.insinv_CommentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsuranceInvoice.insinv_CommentColumn) = value
            End Set
        End Property
        
        Public Property insinv_StornoNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInsuranceInvoice.insinv_StornoNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsuranceInvoice.insinv_StornoNumberColumn) = value
            End Set
        End Property
        
        Public Property insinv_Number() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInsuranceInvoice.insinv_NumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsuranceInvoice.insinv_NumberColumn) = value
            End Set
        End Property
        
        Public Property insinv_office_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInsuranceInvoice.insinv_office_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsuranceInvoice.insinv_office_TechIdColumn) = value
            End Set
        End Property
        
        Public Property insinv_user_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInsuranceInvoice.insinv_user_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsuranceInvoice.insinv_user_TechIdColumn) = value
            End Set
        End Property
        
        Public Property insinv_payment_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInsuranceInvoice.insinv_payment_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsuranceInvoice.insinv_payment_UniIdColumn) = value
            End Set
        End Property
        
        Public Property insinv_Price() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvInsuranceInvoice.insinv_PriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsuranceInvoice.insinv_PriceColumn) = value
            End Set
        End Property
        
        Public Property insinv_insco_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInsuranceInvoice.insinv_insco_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsuranceInvoice.insinv_insco_TechIdColumn) = value
            End Set
        End Property
        
        Public Property insinv_Paid() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvInsuranceInvoice.insinv_PaidColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsuranceInvoice.insinv_PaidColumn) = value
            End Set
        End Property
        
        Public Property insinv_curr_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInsuranceInvoice.insinv_curr_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsuranceInvoice.insinv_curr_UniIdColumn) = value
            End Set
        End Property
        
        Public Property paymode_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInsuranceInvoice.paymode_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsuranceInvoice.paymode_UniIdColumn) = value
            End Set
        End Property
        
        Public Property paymode_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvInsuranceInvoice.paymode_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsuranceInvoice.paymode_SysActiveColumn) = value
            End Set
        End Property
        
        Public Property paymode_NameHun() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInsuranceInvoice.paymode_NameHunColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsuranceInvoice.paymode_NameHunColumn) = value
            End Set
        End Property
        
        Public Property paymode_NameEng() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInsuranceInvoice.paymode_NameEngColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsuranceInvoice.paymode_NameEngColumn) = value
            End Set
        End Property
        
        Public Property paymode_NameGer() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInsuranceInvoice.paymode_NameGerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInsuranceInvoice.paymode_NameGerColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
