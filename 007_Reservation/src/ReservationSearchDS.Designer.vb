Partial Public Class ReservationSearchDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class istProgramServiceDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Friend ReadOnly Property servprice_brokzonename_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservprice_brokzonename_UniId
            End Get
        End Property
        
        Friend ReadOnly Property servprice_brokerageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservprice_brokerage
            End Get
        End Property
        
        Friend ReadOnly Property servprice_brokeragepercentbitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservprice_brokeragepercentbit
            End Get
        End Property
        
        Friend ReadOnly Property servprice_brokeragepercentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnservprice_brokeragepercent
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As istProgramServiceRow
            Get
                Return CType(Me.Rows(index),istProgramServiceRow)
            End Get
        End Property
        
        Public Overloads Sub AddistProgramServiceRow(ByVal row As istProgramServiceRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Overloads Function AddistProgramServiceRow( _
                    ByVal progserv_UniId As Integer,  _
                    ByVal servprice_DateFrom As Date,  _
                    ByVal servprice_DateTo As Date,  _
                    ByVal progserv_Name As String,  _
                    ByVal servprice_PriceGross As Decimal,  _
                    ByVal accomcont_Free As Integer,  _
                    ByVal servrule_UniId As Integer,  _
                    ByVal progserv_Required As Boolean,  _
                    ByVal progserv_Optional As Boolean,  _
                    ByVal servrule_Name As String,  _
                    ByVal unittype_Name As String,  _
                    ByVal SumPrice As Integer,  _
                    ByVal Amount As Integer,  _
                    ByVal HeadCount As Integer,  _
                    ByVal accomroomtype_UniId As Integer,  _
                    ByVal accom_UniId As Integer,  _
                    ByVal unittype_Night As Boolean,  _
                    ByVal unittype_Turn As Boolean,  _
                    ByVal accom_airport_UniId As Integer,  _
                    ByVal progserv_transgroup_UniId As Integer,  _
                    ByVal servrule_servruletype_UniId As Integer,  _
                    ByVal servprice_PricePercentBit As Boolean,  _
                    ByVal servprice_PricePercent As Decimal,  _
                    ByVal accom_Name As String,  _
                    ByVal accom_Code As String,  _
                    ByVal progserv_client_TechId As Integer,  _
                    ByVal client_Name As String,  _
                    ByVal progserv_realizeservice_TechId As Integer,  _
                    ByVal servprice_brokzonename_UniId As Integer,  _
                    ByVal servprice_brokerage As Integer,  _
                    ByVal servprice_brokeragepercentbit As Integer,  _
                    ByVal servprice_brokeragepercent As Integer) As istProgramServiceRow
            Dim rowistProgramServiceRow As istProgramServiceRow = CType(Me.NewRow,istProgramServiceRow)
            rowistProgramServiceRow.ItemArray = New Object() {progserv_UniId, servprice_DateFrom, servprice_DateTo, progserv_Name, servprice_PriceGross, accomcont_Free, servrule_UniId, progserv_Required, progserv_Optional, servrule_Name, unittype_Name, SumPrice, Amount, HeadCount, accomroomtype_UniId, accom_UniId, unittype_Night, unittype_Turn, accom_airport_UniId, progserv_transgroup_UniId, servrule_servruletype_UniId, servprice_PricePercentBit, servprice_PricePercent, accom_Name, accom_Code, progserv_client_TechId, client_Name, progserv_realizeservice_TechId, servprice_brokzonename_UniId, servprice_brokerage, servprice_brokeragepercentbit, servprice_brokeragepercent}
            Me.Rows.Add(rowistProgramServiceRow)
            Return rowistProgramServiceRow
        End Function
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As istProgramServiceDataTable = CType(MyBase.Clone,istProgramServiceDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istProgramServiceDataTable
        End Function
        
        Friend Sub InitVars()
            Me.columnprogserv_UniId = MyBase.Columns("progserv_UniId")
            Me.columnservprice_DateFrom = MyBase.Columns("servprice_DateFrom")
            Me.columnservprice_DateTo = MyBase.Columns("servprice_DateTo")
            Me.columnprogserv_Name = MyBase.Columns("progserv_Name")
            Me.columnservprice_PriceGross = MyBase.Columns("servprice_PriceGross")
            Me.columnaccomcont_Free = MyBase.Columns("accomcont_Free")
            Me.columnservrule_UniId = MyBase.Columns("servrule_UniId")
            Me.columnprogserv_Required = MyBase.Columns("progserv_Required")
            Me.columnprogserv_Optional = MyBase.Columns("progserv_Optional")
            Me.columnservrule_Name = MyBase.Columns("servrule_Name")
            Me.columnunittype_Name = MyBase.Columns("unittype_Name")
            Me.columnSumPrice = MyBase.Columns("SumPrice")
            Me.columnAmount = MyBase.Columns("Amount")
            Me.columnHeadCount = MyBase.Columns("HeadCount")
            Me.columnaccomroomtype_UniId = MyBase.Columns("accomroomtype_UniId")
            Me.columnaccom_UniId = MyBase.Columns("accom_UniId")
            Me.columnunittype_Night = MyBase.Columns("unittype_Night")
            Me.columnunittype_Turn = MyBase.Columns("unittype_Turn")
            Me.columnaccom_airport_UniId = MyBase.Columns("accom_airport_UniId")
            Me.columnprogserv_transgroup_UniId = MyBase.Columns("progserv_transgroup_UniId")
            Me.columnservrule_servruletype_UniId = MyBase.Columns("servrule_servruletype_UniId")
            Me.columnservprice_PricePercentBit = MyBase.Columns("servprice_PricePercentBit")
            Me.columnservprice_PricePercent = MyBase.Columns("servprice_PricePercent")
            Me.columnaccom_Name = MyBase.Columns("accom_Name")
            Me.columnaccom_Code = MyBase.Columns("accom_Code")
            Me.columnprogserv_client_TechId = MyBase.Columns("progserv_client_TechId")
            Me.columnclient_Name = MyBase.Columns("client_Name")
            Me.columnprogserv_realizeservice_TechId = MyBase.Columns("progserv_realizeservice_TechId")
            Me.columnservprice_brokzonename_UniId = MyBase.Columns("servprice_brokzonename_UniId")
            Me.columnservprice_brokerage = MyBase.Columns("servprice_brokerage")
            Me.columnservprice_brokeragepercentbit = MyBase.Columns("servprice_brokeragepercentbit")
            Me.columnservprice_brokeragepercent = MyBase.Columns("servprice_brokeragepercent")
        End Sub
        
        Private Sub InitClass()
            Me.columnprogserv_UniId = New Global.System.Data.DataColumn("progserv_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprogserv_UniId)
            Me.columnservprice_DateFrom = New Global.System.Data.DataColumn("servprice_DateFrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnservprice_DateFrom)
            Me.columnservprice_DateTo = New Global.System.Data.DataColumn("servprice_DateTo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnservprice_DateTo)
            Me.columnprogserv_Name = New Global.System.Data.DataColumn("progserv_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprogserv_Name)
            Me.columnservprice_PriceGross = New Global.System.Data.DataColumn("servprice_PriceGross", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnservprice_PriceGross)
            Me.columnaccomcont_Free = New Global.System.Data.DataColumn("accomcont_Free", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaccomcont_Free)
            Me.columnservrule_UniId = New Global.System.Data.DataColumn("servrule_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnservrule_UniId)
            Me.columnprogserv_Required = New Global.System.Data.DataColumn("progserv_Required", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprogserv_Required)
            Me.columnprogserv_Optional = New Global.System.Data.DataColumn("progserv_Optional", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprogserv_Optional)
            Me.columnservrule_Name = New Global.System.Data.DataColumn("servrule_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnservrule_Name)
            Me.columnunittype_Name = New Global.System.Data.DataColumn("unittype_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunittype_Name)
            Me.columnSumPrice = New Global.System.Data.DataColumn("SumPrice", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSumPrice)
            Me.columnAmount = New Global.System.Data.DataColumn("Amount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmount)
            Me.columnHeadCount = New Global.System.Data.DataColumn("HeadCount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHeadCount)
            Me.columnaccomroomtype_UniId = New Global.System.Data.DataColumn("accomroomtype_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaccomroomtype_UniId)
            Me.columnaccom_UniId = New Global.System.Data.DataColumn("accom_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaccom_UniId)
            Me.columnunittype_Night = New Global.System.Data.DataColumn("unittype_Night", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunittype_Night)
            Me.columnunittype_Turn = New Global.System.Data.DataColumn("unittype_Turn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunittype_Turn)
            Me.columnaccom_airport_UniId = New Global.System.Data.DataColumn("accom_airport_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaccom_airport_UniId)
            Me.columnprogserv_transgroup_UniId = New Global.System.Data.DataColumn("progserv_transgroup_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprogserv_transgroup_UniId)
            Me.columnservrule_servruletype_UniId = New Global.System.Data.DataColumn("servrule_servruletype_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnservrule_servruletype_UniId)
            Me.columnservprice_PricePercentBit = New Global.System.Data.DataColumn("servprice_PricePercentBit", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnservprice_PricePercentBit)
            Me.columnservprice_PricePercent = New Global.System.Data.DataColumn("servprice_PricePercent", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnservprice_PricePercent)
            Me.columnaccom_Name = New Global.System.Data.DataColumn("accom_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaccom_Name)
            Me.columnaccom_Code = New Global.System.Data.DataColumn("accom_Code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaccom_Code)
            Me.columnprogserv_client_TechId = New Global.System.Data.DataColumn("progserv_client_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprogserv_client_TechId)
            Me.columnclient_Name = New Global.System.Data.DataColumn("client_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_Name)
            Me.columnprogserv_realizeservice_TechId = New Global.System.Data.DataColumn("progserv_realizeservice_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprogserv_realizeservice_TechId)
            Me.columnservprice_brokzonename_UniId = New Global.System.Data.DataColumn("servprice_brokzonename_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnservprice_brokzonename_UniId)
            Me.columnservprice_brokerage = New Global.System.Data.DataColumn("servprice_brokerage", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnservprice_brokerage)
            Me.columnservprice_brokeragepercentbit = New Global.System.Data.DataColumn("servprice_brokeragepercentbit", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnservprice_brokeragepercentbit)
            Me.columnservprice_brokeragepercent = New Global.System.Data.DataColumn("servprice_brokeragepercent", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnservprice_brokeragepercent)
        End Sub
        
        Public Function NewistProgramServiceRow() As istProgramServiceRow
            Return CType(Me.NewRow,istProgramServiceRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istProgramServiceRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istProgramServiceRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent istProgramServiceRowChanged(Me, New istProgramServiceRowChangeEvent(CType(e.Row,istProgramServiceRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent istProgramServiceRowChanging(Me, New istProgramServiceRowChangeEvent(CType(e.Row,istProgramServiceRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent istProgramServiceRowDeleted(Me, New istProgramServiceRowChangeEvent(CType(e.Row,istProgramServiceRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent istProgramServiceRowDeleting(Me, New istProgramServiceRowChangeEvent(CType(e.Row,istProgramServiceRow), e.Action))
        End Sub
        
        Public Sub RemoveistProgramServiceRow(ByVal row As istProgramServiceRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class istProgramServiceRow
        Inherits Global.System.Data.DataRow
        
        Private tableistProgramService As istProgramServiceDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistProgramService = CType(Me.Table,istProgramServiceDataTable)
        End Sub
        
        Public Property progserv_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistProgramService.progserv_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgramService.progserv_UniIdColumn) = value
            End Set
        End Property
        
        Public Property servprice_DateFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableistProgramService.servprice_DateFromColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgramService.servprice_DateFromColumn) = value
            End Set
        End Property
        
        Public Property servprice_DateTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableistProgramService.servprice_DateToColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgramService.servprice_DateToColumn) = value
            End Set
        End Property
        
        Public Property progserv_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableistProgramService.progserv_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgramService.progserv_NameColumn) = value
            End Set
        End Property
        
        Public Property servprice_PriceGross() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableistProgramService.servprice_PriceGrossColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgramService.servprice_PriceGrossColumn) = value
            End Set
        End Property
        
        Public Property accomcont_Free() As String
            Get
                Try 
                    Return CType(Me(Me.tableistProgramService.accomcont_FreeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgramService.accomcont_FreeColumn) = value
            End Set
        End Property
        
        Public Property servrule_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistProgramService.servrule_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgramService.servrule_UniIdColumn) = value
            End Set
        End Property
        
        Public Property progserv_Required() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistProgramService.progserv_RequiredColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgramService.progserv_RequiredColumn) = value
            End Set
        End Property
        
        Public Property progserv_Optional() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistProgramService.progserv_OptionalColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgramService.progserv_OptionalColumn) = value
            End Set
        End Property
        
        Public Property servrule_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableistProgramService.servrule_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgramService.servrule_NameColumn) = value
            End Set
        End Property
        
        Public Property unittype_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableistProgramService.unittype_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgramService.unittype_NameColumn) = value
            End Set
        End Property
        
        Public Property SumPrice() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistProgramService.SumPriceColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgramService.SumPriceColumn) = value
            End Set
        End Property
        
        Public Property Amount() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistProgramService.AmountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgramService.AmountColumn) = value
            End Set
        End Property
        
        Public Property HeadCount() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistProgramService.HeadCountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgramService.HeadCountColumn) = value
            End Set
        End Property
        
        Public Property accomroomtype_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistProgramService.accomroomtype_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgramService.accomroomtype_UniIdColumn) = value
            End Set
        End Property
        
        Public Property accom_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistProgramService.accom_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgramService.accom_UniIdColumn) = value
            End Set
        End Property
        
        Public Property unittype_Night() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistProgramService.unittype_NightColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgramService.unittype_NightColumn) = value
            End Set
        End Property
        
        Public Property unittype_Turn() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistProgramService.unittype_TurnColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgramService.unittype_TurnColumn) = value
            End Set
        End Property
        
        Public Property accom_airport_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistProgramService.accom_airport_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgramService.accom_airport_UniIdColumn) = value
            End Set
        End Property
        
        Public Property progserv_transgroup_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistProgramService.progserv_transgroup_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgramService.progserv_transgroup_UniIdColumn) = value
            End Set
        End Property
        
        Public Property servrule_servruletype_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistProgramService.servrule_servruletype_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgramService.servrule_servruletype_UniIdColumn) = value
            End Set
        End Property
        
        Public Property servprice_PricePercentBit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistProgramService.servprice_PricePercentBitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgramService.servprice_PricePercentBitColumn) = value
            End Set
        End Property
        
        Public Property servprice_PricePercent() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableistProgramService.servprice_PricePercentColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgramService.servprice_PricePercentColumn) = value
            End Set
        End Property
        
        Public Property accom_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableistProgramService.accom_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgramService.accom_NameColumn) = value
            End Set
        End Property
        
        Public Property accom_Code() As String
            Get
                Try 
                    Return CType(Me(Me.tableistProgramService.accom_CodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgramService.accom_CodeColumn) = value
            End Set
        End Property
        
        Public Property progserv_client_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistProgramService.progserv_client_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgramService.progserv_client_TechIdColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
