Option Strict Off
Option Explicit On

Partial Public Class UniqueReportDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class istReservationDetailDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private Sub InitClass()
            Me.columnresdet_UniId = New Global.System.Data.DataColumn("resdet_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdet_UniId)
            Me.columnresdet_SysActive = New Global.System.Data.DataColumn("resdet_SysActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdet_SysActive)
            Me.columnresdet_res_TechId = New Global.System.Data.DataColumn("resdet_res_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdet_res_TechId)
            Me.columnresdet_progserv_UniId = New Global.System.Data.DataColumn("resdet_progserv_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdet_progserv_UniId)
            Me.columnresdet_accom_UniId = New Global.System.Data.DataColumn("resdet_accom_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdet_accom_UniId)
            Me.columnresdet_transgroup_UniId = New Global.System.Data.DataColumn("resdet_transgroup_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdet_transgroup_UniId)
            Me.columnresdet_client_TechId = New Global.System.Data.DataColumn("resdet_client_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdet_client_TechId)
            Me.columnresdet_unittype_UniId = New Global.System.Data.DataColumn("resdet_unittype_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdet_unittype_UniId)
            Me.columnresdet_realizeservice_TechId = New Global.System.Data.DataColumn("resdet_realizeservice_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdet_realizeservice_TechId)
            Me.columnresdet_Name = New Global.System.Data.DataColumn("resdet_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdet_Name)
            Me.columnresdet_PriceGross = New Global.System.Data.DataColumn("resdet_PriceGross", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdet_PriceGross)
            Me.columnresdet_Margin = New Global.System.Data.DataColumn("resdet_Margin", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdet_Margin)
            Me.columnresdet_PriceVAT = New Global.System.Data.DataColumn("resdet_PriceVAT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdet_PriceVAT)
            Me.columnresdet_Brokerage = New Global.System.Data.DataColumn("resdet_Brokerage", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdet_Brokerage)
            Me.columnresdet_Discount = New Global.System.Data.DataColumn("resdet_Discount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdet_Discount)
            Me.columnresdet_Person = New Global.System.Data.DataColumn("resdet_Person", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdet_Person)
            Me.columnresdet_Amount = New Global.System.Data.DataColumn("resdet_Amount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdet_Amount)
            Me.columnresdet_PriceSum = New Global.System.Data.DataColumn("resdet_PriceSum", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdet_PriceSum)
            Me.columnresdet_DateFrom = New Global.System.Data.DataColumn("resdet_DateFrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdet_DateFrom)
            Me.columnresdet_DateTo = New Global.System.Data.DataColumn("resdet_DateTo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdet_DateTo)
            Me.columnresdet_UniId_DataSet = New Global.System.Data.DataColumn("resdet_UniId_DataSet", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdet_UniId_DataSet)
            Me.columnaccom_Name = New Global.System.Data.DataColumn("accom_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaccom_Name)
            Me.columnaccom_Code = New Global.System.Data.DataColumn("accom_Code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaccom_Code)
            Me.columnaccom_PostCode = New Global.System.Data.DataColumn("accom_PostCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaccom_PostCode)
            Me.columnaccom_Address = New Global.System.Data.DataColumn("accom_Address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaccom_Address)
            Me.columnaccom_Phone = New Global.System.Data.DataColumn("accom_Phone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaccom_Phone)
            Me.columnclient_TechIdSupplier = New Global.System.Data.DataColumn("client_TechIdSupplier", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_TechIdSupplier)
            Me.columnprogserv_client_TechId = New Global.System.Data.DataColumn("progserv_client_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprogserv_client_TechId)
            Me.columnprogserv_client_TechIdAccomodation = New Global.System.Data.DataColumn("progserv_client_TechIdAccomodation", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprogserv_client_TechIdAccomodation)
            Me.columnprogserv_client_TechIdTransThere = New Global.System.Data.DataColumn("progserv_client_TechIdTransThere", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprogserv_client_TechIdTransThere)
            Me.columnprogserv_client_TechIdTransBack = New Global.System.Data.DataColumn("progserv_client_TechIdTransBack", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprogserv_client_TechIdTransBack)
            Me.columnclient_Name = New Global.System.Data.DataColumn("client_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_Name)
            Me.columnresdet_supply_UniId = New Global.System.Data.DataColumn("resdet_supply_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdet_supply_UniId)
            Me.columnsupply_NameHun = New Global.System.Data.DataColumn("supply_NameHun", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupply_NameHun)
            Me.columnsupply_NameEng = New Global.System.Data.DataColumn("supply_NameEng", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupply_NameEng)
            Me.columnresdetcont_Amount = New Global.System.Data.DataColumn("resdetcont_Amount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdetcont_Amount)
            Me.columnroomtype_Name = New Global.System.Data.DataColumn("roomtype_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnroomtype_Name)
            Me.columnroomtype_ForeignName = New Global.System.Data.DataColumn("roomtype_ForeignName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnroomtype_ForeignName)
            Me.columnresdet_Room = New Global.System.Data.DataColumn("resdet_Room", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdet_Room)
            Me.columntransgroup_Name = New Global.System.Data.DataColumn("transgroup_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntransgroup_Name)
            Me.columnresdet_DiscountPercent = New Global.System.Data.DataColumn("resdet_DiscountPercent", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdet_DiscountPercent)
            Me.columnresdet_DiscountPercentBit = New Global.System.Data.DataColumn("resdet_DiscountPercentBit", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdet_DiscountPercentBit)
            Me.columnresdet_BrokeragePercent = New Global.System.Data.DataColumn("resdet_BrokeragePercent", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdet_BrokeragePercent)
            Me.columnresdet_BrokeragePercentBit = New Global.System.Data.DataColumn("resdet_BrokeragePercentBit", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdet_BrokeragePercentBit)
            Me.columnresdet_SupplyPrice = New Global.System.Data.DataColumn("resdet_SupplyPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdet_SupplyPrice)
            Me.columnresdet_servprice_UniId = New Global.System.Data.DataColumn("resdet_servprice_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdet_servprice_UniId)
            Me.columnresdet_ForeignName = New Global.System.Data.DataColumn("resdet_ForeignName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdet_ForeignName)
            Me.columnprogserv_Name = New Global.System.Data.DataColumn("progserv_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprogserv_Name)
            Me.columnresdet_UniId.AutoIncrement = true
            Me.columnresdet_UniId.AutoIncrementSeed = -1
            Me.columnresdet_UniId.AutoIncrementStep = -1
            Me.columnresdet_UniId.AllowDBNull = false
            Me.columnresdet_UniId.ReadOnly = true
            Me.columnresdet_SysActive.DefaultValue = true
            Me.columnresdet_res_TechId.DefaultValue = 0
            Me.columnresdet_progserv_UniId.DefaultValue = 0
            Me.columnresdet_accom_UniId.DefaultValue = 0
            Me.columnresdet_transgroup_UniId.DefaultValue = 0
            Me.columnresdet_client_TechId.DefaultValue = 0
            Me.columnresdet_unittype_UniId.DefaultValue = 5
            Me.columnresdet_realizeservice_TechId.DefaultValue = 0
            Me.columnresdet_Name.DefaultValue = ""
            Me.columnresdet_PriceGross.DefaultValue = 0
            Me.columnresdet_Margin.DefaultValue = 0
            Me.columnresdet_PriceVAT.DefaultValue = 0
            Me.columnresdet_Brokerage.DefaultValue = 0
            Me.columnresdet_Discount.DefaultValue = 0
            Me.columnresdet_Person.DefaultValue = 1
            Me.columnresdet_Amount.DefaultValue = 1
            Me.columnresdet_PriceSum.DefaultValue = 0
            Me.columnresdet_UniId_DataSet.DefaultValue = 0
            Me.columnaccom_Name.DefaultValue = ""
            Me.columnaccom_Code.DefaultValue = ""
            Me.columnaccom_PostCode.DefaultValue = ""
            Me.columnaccom_Address.DefaultValue = ""
            Me.columnaccom_Phone.DefaultValue = ""
            Me.columnclient_TechIdSupplier.DefaultValue = 0
            Me.columnprogserv_client_TechId.DefaultValue = 0
            Me.columnprogserv_client_TechIdAccomodation.DefaultValue = 0
            Me.columnprogserv_client_TechIdTransThere.DefaultValue = 0
            Me.columnprogserv_client_TechIdTransBack.DefaultValue = 0
            Me.columnclient_Name.DefaultValue = ""
            Me.columnresdet_supply_UniId.DefaultValue = 0
            Me.columnsupply_NameHun.DefaultValue = ""
            Me.columnsupply_NameEng.DefaultValue = ""
            Me.columnresdetcont_Amount.DefaultValue = 0
            Me.columnroomtype_Name.DefaultValue = ""
            Me.columnresdet_Room.DefaultValue = 0
            Me.columnresdet_DiscountPercent.DefaultValue = 0
            Me.columnresdet_DiscountPercentBit.DefaultValue = true
            Me.columnresdet_BrokeragePercent.DefaultValue = 0
            Me.columnresdet_BrokeragePercentBit.DefaultValue = true
            Me.columnresdet_SupplyPrice.DefaultValue = 0
            Me.columnresdet_servprice_UniId.DefaultValue = 0
        End Sub
        
        Public Function NewistReservationDetailRow() As istReservationDetailRow
            Return CType(Me.NewRow,istReservationDetailRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istReservationDetailRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istReservationDetailRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent istReservationDetailRowChanged(Me, New istReservationDetailRowChangeEvent(CType(e.Row,istReservationDetailRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent istReservationDetailRowChanging(Me, New istReservationDetailRowChangeEvent(CType(e.Row,istReservationDetailRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent istReservationDetailRowDeleted(Me, New istReservationDetailRowChangeEvent(CType(e.Row,istReservationDetailRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent istReservationDetailRowDeleting(Me, New istReservationDetailRowChangeEvent(CType(e.Row,istReservationDetailRow), e.Action))
        End Sub
        
        Public Sub RemoveistReservationDetailRow(ByVal row As istReservationDetailRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class istReservationDetailRow
        Inherits Global.System.Data.DataRow
        
        Private tableistReservationDetail As istReservationDetailDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistReservationDetail = CType(Me.Table,istReservationDetailDataTable)
        End Sub
        
        Public Property resdet_UniId() As Integer
            Get
                Return CType(Me(Me.tableistReservationDetail.resdet_UniIdColumn),Integer)
            End Get
            Set
                Me(Me.tableistReservationDetail.resdet_UniIdColumn) = value
            End Set
        End Property
        
        Public Property resdet_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.resdet_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.resdet_SysActiveColumn) = value
            End Set
        End Property
        
        Public Property resdet_res_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.resdet_res_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.resdet_res_TechIdColumn) = value
            End Set
        End Property
        
        Public Property resdet_progserv_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.resdet_progserv_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.resdet_progserv_UniIdColumn) = value
            End Set
        End Property
        
        Public Property resdet_accom_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.resdet_accom_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.resdet_accom_UniIdColumn) = value
            End Set
        End Property
        
        Public Property resdet_transgroup_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.resdet_transgroup_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.resdet_transgroup_UniIdColumn) = value
            End Set
        End Property
        
        Public Property resdet_client_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.resdet_client_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.resdet_client_TechIdColumn) = value
            End Set
        End Property
        
        Public Property resdet_unittype_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.resdet_unittype_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.resdet_unittype_UniIdColumn) = value
            End Set
        End Property
        
        Public Property resdet_realizeservice_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.resdet_realizeservice_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.resdet_realizeservice_TechIdColumn) = value
            End Set
        End Property
        
        Public Property resdet_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.resdet_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.resdet_NameColumn) = value
            End Set
        End Property
        
        Public Property resdet_PriceGross() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.resdet_PriceGrossColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.resdet_PriceGrossColumn) = value
            End Set
        End Property
        
        Public Property resdet_Margin() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.resdet_MarginColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.resdet_MarginColumn) = value
            End Set
        End Property
        
        Public Property resdet_PriceVAT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.resdet_PriceVATColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.resdet_PriceVATColumn) = value
            End Set
        End Property
        
        Public Property resdet_Brokerage() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.resdet_BrokerageColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.resdet_BrokerageColumn) = value
            End Set
        End Property
        
        Public Property resdet_Discount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.resdet_DiscountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.resdet_DiscountColumn) = value
            End Set
        End Property
        
        Public Property resdet_Person() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.resdet_PersonColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.resdet_PersonColumn) = value
            End Set
        End Property
        
        Public Property resdet_Amount() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.resdet_AmountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.resdet_AmountColumn) = value
            End Set
        End Property
        
        Public Property resdet_PriceSum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.resdet_PriceSumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.resdet_PriceSumColumn) = value
            End Set
        End Property
        
        Public Property resdet_DateFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.resdet_DateFromColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.resdet_DateFromColumn) = value
            End Set
        End Property
        
        Public Property resdet_DateTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.resdet_DateToColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.resdet_DateToColumn) = value
            End Set
        End Property
        
        Public Property resdet_UniId_DataSet() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.resdet_UniId_DataSetColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.resdet_UniId_DataSetColumn) = value
            End Set
        End Property
        
        Public Property accom_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.accom_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.accom_NameColumn) = value
            End Set
        End Property
        
        Public Property accom_Code() As String
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.accom_CodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.accom_CodeColumn) = value
            End Set
        End Property
        
        Public Property accom_PostCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.accom_PostCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.accom_PostCodeColumn) = value
            End Set
        End Property
        
        Public Property accom_Address() As String
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.accom_AddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.accom_AddressColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
