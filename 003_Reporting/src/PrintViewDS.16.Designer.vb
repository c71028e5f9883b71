Partial Public Class PrintViewDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class isvStockOwnDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private Sub InitClass()
            Me.columnstock_UniId = New Global.System.Data.DataColumn("stock_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstock_UniId)
            Me.columnstock_SysActive = New Global.System.Data.DataColumn("stock_SysActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstock_SysActive)
            Me.columnstock_realizeserv_TechId = New Global.System.Data.DataColumn("stock_realizeserv_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstock_realizeserv_TechId)
            Me.columnstock_Name = New Global.System.Data.DataColumn("stock_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstock_Name)
            Me.columnstock_Price = New Global.System.Data.DataColumn("stock_Price", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstock_Price)
            Me.columnstock_Sign = New Global.System.Data.DataColumn("stock_Sign", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstock_Sign)
            Me.columnstock_MinLimit = New Global.System.Data.DataColumn("stock_MinLimit", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstock_MinLimit)
            Me.columnstock_Active = New Global.System.Data.DataColumn("stock_Active", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstock_Active)
            Me.columnstock_Date = New Global.System.Data.DataColumn("stock_Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstock_Date)
            Me.columnstock_Type = New Global.System.Data.DataColumn("stock_Type", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstock_Type)
            Me.columnstock_Shopper = New Global.System.Data.DataColumn("stock_Shopper", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstock_Shopper)
            Me.columnstock_SupplyPrice = New Global.System.Data.DataColumn("stock_SupplyPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstock_SupplyPrice)
            Me.columnstock_client_TechId = New Global.System.Data.DataColumn("stock_client_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstock_client_TechId)
            Me.columnstockown_UniId = New Global.System.Data.DataColumn("stockown_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstockown_UniId)
            Me.columnstockown_SysActive = New Global.System.Data.DataColumn("stockown_SysActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstockown_SysActive)
            Me.columnstockown_office_TechId = New Global.System.Data.DataColumn("stockown_office_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstockown_office_TechId)
            Me.columnstockown_stock_UniId = New Global.System.Data.DataColumn("stockown_stock_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstockown_stock_UniId)
            Me.columnstockown_Amount = New Global.System.Data.DataColumn("stockown_Amount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstockown_Amount)
            Me.columnoffice_UniId = New Global.System.Data.DataColumn("office_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_UniId)
            Me.columnoffice_TechId = New Global.System.Data.DataColumn("office_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_TechId)
            Me.columnoffice_SysActive = New Global.System.Data.DataColumn("office_SysActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_SysActive)
            Me.columnoffice_center_TechId = New Global.System.Data.DataColumn("office_center_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_center_TechId)
            Me.columnoffice_Name = New Global.System.Data.DataColumn("office_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_Name)
            Me.columnoffice_PostCode = New Global.System.Data.DataColumn("office_PostCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_PostCode)
            Me.columnoffice_City = New Global.System.Data.DataColumn("office_City", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_City)
            Me.columnoffice_Address = New Global.System.Data.DataColumn("office_Address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_Address)
            Me.columnoffice_Telephone = New Global.System.Data.DataColumn("office_Telephone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_Telephone)
            Me.columnoffice_Fax = New Global.System.Data.DataColumn("office_Fax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_Fax)
            Me.columnoffice_Email = New Global.System.Data.DataColumn("office_Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_Email)
            Me.columnoffice_Contact = New Global.System.Data.DataColumn("office_Contact", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_Contact)
            Me.columnoffice_NUCode = New Global.System.Data.DataColumn("office_NUCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_NUCode)
            Me.columnoffice_IATA = New Global.System.Data.DataColumn("office_IATA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_IATA)
            Me.columnoffice_Active = New Global.System.Data.DataColumn("office_Active", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_Active)
            Me.columnoffice_QUALARA_UniId = New Global.System.Data.DataColumn("office_QUALARA_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_QUALARA_UniId)
            Me.columnoffice_trag_UniId = New Global.System.Data.DataColumn("office_trag_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_trag_UniId)
            Me.columnIroda = New Global.System.Data.DataColumn("Iroda", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIroda)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PrintViewDSKey10", New Global.System.Data.DataColumn() {Me.columnstock_UniId, Me.columnstockown_UniId, Me.columnoffice_UniId}, true))
            Me.columnstock_UniId.AutoIncrement = true
            Me.columnstock_UniId.AllowDBNull = false
            Me.columnstock_UniId.ReadOnly = true
            Me.columnstockown_UniId.AutoIncrement = true
            Me.columnstockown_UniId.AllowDBNull = false
            Me.columnstockown_UniId.ReadOnly = true
            Me.columnoffice_UniId.AutoIncrement = true
            Me.columnoffice_UniId.AllowDBNull = false
            Me.columnoffice_UniId.ReadOnly = true
        End Sub
        
        Public Function NewisvStockOwnRow() As isvStockOwnRow
            Return CType(Me.NewRow,isvStockOwnRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New isvStockOwnRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(isvStockOwnRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent isvStockOwnRowChanged(Me, New isvStockOwnRowChangeEvent(CType(e.Row,isvStockOwnRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent isvStockOwnRowChanging(Me, New isvStockOwnRowChangeEvent(CType(e.Row,isvStockOwnRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent isvStockOwnRowDeleted(Me, New isvStockOwnRowChangeEvent(CType(e.Row,isvStockOwnRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent isvStockOwnRowDeleting(Me, New isvStockOwnRowChangeEvent(CType(e.Row,isvStockOwnRow), e.Action))
        End Sub
        
        Public Sub RemoveisvStockOwnRow(ByVal row As isvStockOwnRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class isvStockOwnRow
        Inherits Global.System.Data.DataRow
        
        Private tableisvStockOwn As isvStockOwnDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableisvStockOwn = CType(Me.Table,isvStockOwnDataTable)
        End Sub
        
        Public Property stock_UniId() As Integer
            Get
                Return CType(Me(Me.tableisvStockOwn.stock_UniIdColumn),Integer)
            End Get
            Set
                Me(Me.tableisvStockOwn.stock_UniIdColumn) = value
            End Set
        End Property
        
        Public Property stock_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvStockOwn.stock_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvStockOwn.stock_SysActiveColumn) = value
            End Set
        End Property
        
        Public Property stock_realizeserv_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvStockOwn.stock_realizeserv_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvStockOwn.stock_realizeserv_TechIdColumn) = value
            End Set
        End Property
        
        Public Property stock_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvStockOwn.stock_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvStockOwn.stock_NameColumn) = value
            End Set
        End Property
        
        Public Property stock_Price() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvStockOwn.stock_PriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvStockOwn.stock_PriceColumn) = value
            End Set
        End Property
        
        Public Property stock_Sign() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvStockOwn.stock_SignColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvStockOwn.stock_SignColumn) = value
            End Set
        End Property
        
        Public Property stock_MinLimit() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvStockOwn.stock_MinLimitColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvStockOwn.stock_MinLimitColumn) = value
            End Set
        End Property
        
        Public Property stock_Active() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvStockOwn.stock_ActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvStockOwn.stock_ActiveColumn) = value
            End Set
        End Property
        
        Public Property stock_Date() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvStockOwn.stock_DateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvStockOwn.stock_DateColumn) = value
            End Set
        End Property
        
        Public Property stock_Type() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableisvStockOwn.stock_TypeColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvStockOwn.stock_TypeColumn) = value
            End Set
        End Property
        
        Public Property stock_Shopper() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvStockOwn.stock_ShopperColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvStockOwn.stock_ShopperColumn) = value
            End Set
        End Property
        
        Public Property stock_SupplyPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvStockOwn.stock_SupplyPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvStockOwn.stock_SupplyPriceColumn) = value
            End Set
        End Property
        
        Public Property stock_client_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvStockOwn.stock_client_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvStockOwn.stock_client_TechIdColumn) = value
            End Set
        End Property
        
        Public Property stockown_UniId() As Integer
            Get
                Return CType(Me(Me.tableisvStockOwn.stockown_UniIdColumn),Integer)
            End Get
            Set
                Me(Me.tableisvStockOwn.stockown_UniIdColumn) = value
            End Set
        End Property
        
        Public Property stockown_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvStockOwn.stockown_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvStockOwn.stockown_SysActiveColumn) = value
            End Set
        End Property
        
        Public Property stockown_office_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvStockOwn.stockown_office_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvStockOwn.stockown_office_TechIdColumn) = value
            End Set
        End Property
        
        Public Property stockown_stock_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvStockOwn.stockown_stock_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvStockOwn.stockown_stock_UniIdColumn) = value
            End Set
        End Property
        
        Public Property stockown_Amount() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvStockOwn.stockown_AmountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvStockOwn.stockown_AmountColumn) = value
            End Set
        End Property
        
        Public Property office_UniId() As Integer
            Get
                Return CType(Me(Me.tableisvStockOwn.office_UniIdColumn),Integer)
            End Get
            Set
                Me(Me.tableisvStockOwn.office_UniIdColumn) = value
            End Set
        End Property
        
        Public Property office_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvStockOwn.office_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvStockOwn.office_TechIdColumn) = value
            End Set
        End Property
        
        Public Property office_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvStockOwn.office_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvStockOwn.office_SysActiveColumn) = value
            End Set
        End Property
        
        Public Property office_center_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvStockOwn.office_center_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvStockOwn.office_center_TechIdColumn) = value
            End Set
        End Property
        
        Public Property office_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvStockOwn.office_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvStockOwn.office_NameColumn) = value
            End Set
        End Property
        
        Public Property office_PostCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvStockOwn.office_PostCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvStockOwn.office_PostCodeColumn) = value
            End Set
        End Property
        
        Public Property office_City() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvStockOwn.office_CityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvStockOwn.office_CityColumn) = value
            End Set
        End Property
        
        Public Property office_Address() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvStockOwn.office_AddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvStockOwn.office_AddressColumn) = value
            End Set
        End Property
        
        Public Property office_Telephone() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvStockOwn.office_TelephoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvStockOwn.office_TelephoneColumn) = value
            End Set
        End Property
        
        Public Property office_Fax() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvStockOwn.office_FaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvStockOwn.office_FaxColumn) = value
            End Set
        End Property
        
        Public Property office_Email() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvStockOwn.office_EmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvStockOwn.office_EmailColumn) = value
            End Set
        End Property
        
        Public Property office_Contact() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvStockOwn.office_ContactColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvStockOwn.office_ContactColumn) = value
            End Set
        End Property
        
        Public Property office_NUCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvStockOwn.office_NUCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvStockOwn.office_NUCodeColumn) = value
            End Set
        End Property
        
        Public Property office_IATA() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvStockOwn.office_IATAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvStockOwn.office_IATAColumn) = value
            End Set
        End Property
        
        Public Property office_Active() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvStockOwn.office_ActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvStockOwn.office_ActiveColumn) = value
            End Set
        End Property
        
        Public Property office_QUALARA_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvStockOwn.office_QUALARA_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvStockOwn.office_QUALARA_UniIdColumn) = value
            End Set
        End Property
        
        Public Property office_trag_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvStockOwn.office_trag_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvStockOwn.office_trag_UniIdColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
