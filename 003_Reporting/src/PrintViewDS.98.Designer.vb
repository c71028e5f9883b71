Option Strict Off
Option Explicit On

Partial Public Class PrintViewDS
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class isvBSPDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnbsp_bsptranstype_UniId As Global.System.Data.DataColumn
        
        Private columnbsp_IATACode As Global.System.Data.DataColumn
        
        Private columnbsp_PriceGross As Global.System.Data.DataColumn
        
        Private columnbsp_AirLineCode As Global.System.Data.DataColumn
        
        Private columnbsp_QUALARAPriceGross As Global.System.Data.DataColumn
        
        Private columnbsp_Tax As Global.System.Data.DataColumn
        
        Private columnbsp_Commission As Global.System.Data.DataColumn
        
        Private columnbsp_CommissionRate As Global.System.Data.DataColumn
        
        Private columnbsp_QUALARA As Global.System.Data.DataColumn
        
        Private columnft_Price As Global.System.Data.DataColumn
        
        Private columnft_Discount As Global.System.Data.DataColumn
        
        Private columnft_DiscountPercent As Global.System.Data.DataColumn
        
        Private columnft_TAX As Global.System.Data.DataColumn
        
        Private columninv_Number As Global.System.Data.DataColumn
        
        Private columninv_PaymentDate As Global.System.Data.DataColumn
        
        Private columnbsp_CancelationPenalty As Global.System.Data.DataColumn
        
        Private columnRepjegyszam As Global.System.Data.DataColumn
        
        Private columnKiallitasDatuma As Global.System.Data.DataColumn
        
        Private columnoffice_Name As Global.System.Data.DataColumn
        
        Private columnbsp_FlightTicketNumber As Global.System.Data.DataColumn
        
        Private columnbsp_MakeoutDate As Global.System.Data.DataColumn
        
        Private columnIroda As Global.System.Data.DataColumn
        
        Private columnbsp_Month As Global.System.Data.DataColumn
        
        Private columnoffice_PCC As Global.System.Data.DataColumn
        
        Private columnft_RegistrationFee As Global.System.Data.DataColumn
        
        Private columnft_Discount2 As Global.System.Data.DataColumn
        
        Private columnft_TAXExtra As Global.System.Data.DataColumn
        
        Private columnft_PositionNumber As Global.System.Data.DataColumn
        
        Private columnsupp_Number As Global.System.Data.DataColumn
        
        Friend ReadOnly Property bsp_CommissionRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbsp_CommissionRate
            End Get
        End Property
        
        Friend ReadOnly Property bsp_QUALARAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbsp_QUALARA
            End Get
        End Property
        
        Friend ReadOnly Property ft_PriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_Price
            End Get
        End Property
        
        Friend ReadOnly Property ft_DiscountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_Discount
            End Get
        End Property
        
        Friend ReadOnly Property ft_DiscountPercentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_DiscountPercent
            End Get
        End Property
        
        Friend ReadOnly Property ft_TAXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_TAX
            End Get
        End Property
        
        Friend ReadOnly Property inv_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_Number
            End Get
        End Property
        
        Friend ReadOnly Property inv_PaymentDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninv_PaymentDate
            End Get
        End Property
        
        Friend ReadOnly Property bsp_CancelationPenaltyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbsp_CancelationPenalty
            End Get
        End Property
        
        Friend ReadOnly Property RepjegyszamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepjegyszam
            End Get
        End Property
        
        Friend ReadOnly Property KiallitasDatumaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKiallitasDatuma
            End Get
        End Property
        
        Friend ReadOnly Property office_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_Name
            End Get
        End Property
        
        Friend ReadOnly Property bsp_FlightTicketNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbsp_FlightTicketNumber
            End Get
        End Property
        
        Friend ReadOnly Property bsp_MakeoutDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbsp_MakeoutDate
            End Get
        End Property
        
        Friend ReadOnly Property IrodaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIroda
            End Get
        End Property
        
        Friend ReadOnly Property bsp_MonthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbsp_Month
            End Get
        End Property
        
        Friend ReadOnly Property office_PCCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_PCC
            End Get
        End Property
        
        Friend ReadOnly Property ft_RegistrationFeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_RegistrationFee
            End Get
        End Property
        
        Friend ReadOnly Property ft_Discount2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_Discount2
            End Get
        End Property
        
        Friend ReadOnly Property ft_TAXExtraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_TAXExtra
            End Get
        End Property
        
        Friend ReadOnly Property ft_PositionNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnft_PositionNumber
            End Get
        End Property
        
        Friend ReadOnly Property supp_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsupp_Number
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As isvBSPRow
            Get
                Return CType(Me.Rows(index),isvBSPRow)
            End Get
        End Property
        
        Public Event isvBSPRowChanged As isvBSPRowChangeEventHandler
        
        Public Event isvBSPRowChanging As isvBSPRowChangeEventHandler
        
        Public Event isvBSPRowDeleted As isvBSPRowChangeEventHandler
        
        Public Event isvBSPRowDeleting As isvBSPRowChangeEventHandler
        
        Public Overloads Sub AddisvBSPRow(ByVal row As isvBSPRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Overloads Function AddisvBSPRow( _
                    ByVal bsp_bsptranstype_UniId As Integer,  _
                    ByVal bsp_IATACode As String,  _
                    ByVal bsp_PriceGross As Decimal,  _
                    ByVal bsp_AirLineCode As String,  _
                    ByVal bsp_QUALARAPriceGross As Decimal,  _
                    ByVal bsp_Tax As Decimal,  _
                    ByVal bsp_Commission As Decimal,  _
                    ByVal bsp_CommissionRate As Decimal,  _
                    ByVal bsp_QUALARA As Boolean,  _
                    ByVal ft_Price As Decimal,  _
                    ByVal ft_Discount As Decimal,  _
                    ByVal ft_DiscountPercent As Decimal,  _
                    ByVal ft_TAX As Decimal,  _
                    ByVal inv_Number As String,  _
                    ByVal inv_PaymentDate As Date,  _
                    ByVal bsp_CancelationPenalty As Decimal,  _
                    ByVal Repjegyszam As String,  _
                    ByVal KiallitasDatuma As Date,  _
                    ByVal office_Name As String,  _
                    ByVal bsp_FlightTicketNumber As String,  _
                    ByVal bsp_MakeoutDate As Date,  _
                    ByVal Iroda As String,  _
                    ByVal bsp_Month As Date,  _
                    ByVal office_PCC As String,  _
                    ByVal ft_RegistrationFee As Decimal,  _
                    ByVal ft_Discount2 As Decimal,  _
                    ByVal ft_TAXExtra As Decimal,  _
                    ByVal ft_PositionNumber As String,  _
                    ByVal supp_Number As String) As isvBSPRow
            Dim rowisvBSPRow As isvBSPRow = CType(Me.NewRow,isvBSPRow)
            rowisvBSPRow.ItemArray = New Object() {bsp_bsptranstype_UniId, bsp_IATACode, bsp_PriceGross, bsp_AirLineCode, bsp_QUALARAPriceGross, bsp_Tax, bsp_Commission, bsp_CommissionRate, bsp_QUALARA, ft_Price, ft_Discount, ft_DiscountPercent, ft_TAX, inv_Number, inv_PaymentDate, bsp_CancelationPenalty, Repjegyszam, KiallitasDatuma, office_Name, bsp_FlightTicketNumber, bsp_MakeoutDate, Iroda, bsp_Month, office_PCC, ft_RegistrationFee, ft_Discount2, ft_TAXExtra, ft_PositionNumber, supp_Number}
            Me.Rows.Add(rowisvBSPRow)
            Return rowisvBSPRow
        End Function
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As isvBSPDataTable = CType(MyBase.Clone,isvBSPDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New isvBSPDataTable
        End Function
        
        Friend Sub InitVars()
            Me.columnbsp_bsptranstype_UniId = MyBase.Columns("bsp_bsptranstype_UniId")
            Me.columnbsp_IATACode = MyBase.Columns("bsp_IATACode")
            Me.columnbsp_PriceGross = MyBase.Columns("bsp_PriceGross")
            Me.columnbsp_AirLineCode = MyBase.Columns("bsp_AirLineCode")
            Me.columnbsp_QUALARAPriceGross = MyBase.Columns("bsp_QUALARAPriceGross")
            Me.columnbsp_Tax = MyBase.Columns("bsp_Tax")
            Me.columnbsp_Commission = MyBase.Columns("bsp_Commission")
            Me.columnbsp_CommissionRate = MyBase.Columns("bsp_CommissionRate")
            Me.columnbsp_QUALARA = MyBase.Columns("bsp_QUALARA")
            Me.columnft_Price = MyBase.Columns("ft_Price")
            Me.columnft_Discount = MyBase.Columns("ft_Discount")
            Me.columnft_DiscountPercent = MyBase.Columns("ft_DiscountPercent")
            Me.columnft_TAX = MyBase.Columns("ft_TAX")
            Me.columninv_Number = MyBase.Columns("inv_Number")
            Me.columninv_PaymentDate = MyBase.Columns("inv_PaymentDate")
            Me.columnbsp_CancelationPenalty = MyBase.Columns("bsp_CancelationPenalty")
            Me.columnRepjegyszam = MyBase.Columns("Repjegyszam")
            Me.columnKiallitasDatuma = MyBase.Columns("KiallitasDatuma")
            Me.columnoffice_Name = MyBase.Columns("office_Name")
            Me.columnbsp_FlightTicketNumber = MyBase.Columns("bsp_FlightTicketNumber")
            Me.columnbsp_MakeoutDate = MyBase.Columns("bsp_MakeoutDate")
            Me.columnIroda = MyBase.Columns("Iroda")
            Me.columnbsp_Month = MyBase.Columns("bsp_Month")
            Me.columnoffice_PCC = MyBase.Columns("office_PCC")
            Me.columnft_RegistrationFee = MyBase.Columns("ft_RegistrationFee")
            Me.columnft_Discount2 = MyBase.Columns("ft_Discount2")
            Me.columnft_TAXExtra = MyBase.Columns("ft_TAXExtra")
            Me.columnft_PositionNumber = MyBase.Columns("ft_PositionNumber")
            Me.columnsupp_Number = MyBase.Columns("supp_Number")
        End Sub
        
        Private Sub InitClass()
            Me.columnbsp_bsptranstype_UniId = New Global.System.Data.DataColumn("bsp_bsptranstype_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbsp_bsptranstype_UniId)
            Me.columnbsp_IATACode = New Global.System.Data.DataColumn("bsp_IATACode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbsp_IATACode)
            Me.columnbsp_PriceGross = New Global.System.Data.DataColumn("bsp_PriceGross", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbsp_PriceGross)
            Me.columnbsp_AirLineCode = New Global.System.Data.DataColumn("bsp_AirLineCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbsp_AirLineCode)
            Me.columnbsp_QUALARAPriceGross = New Global.System.Data.DataColumn("bsp_QUALARAPriceGross", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbsp_QUALARAPriceGross)
            Me.columnbsp_Tax = New Global.System.Data.DataColumn("bsp_Tax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbsp_Tax)
            Me.columnbsp_Commission = New Global.System.Data.DataColumn("bsp_Commission", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbsp_Commission)
            Me.columnbsp_CommissionRate = New Global.System.Data.DataColumn("bsp_CommissionRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbsp_CommissionRate)
            Me.columnbsp_QUALARA = New Global.System.Data.DataColumn("bsp_QUALARA", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbsp_QUALARA)
            Me.columnft_Price = New Global.System.Data.DataColumn("ft_Price", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_Price)
            Me.columnft_Discount = New Global.System.Data.DataColumn("ft_Discount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_Discount)
            Me.columnft_DiscountPercent = New Global.System.Data.DataColumn("ft_DiscountPercent", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_DiscountPercent)
            Me.columnft_TAX = New Global.System.Data.DataColumn("ft_TAX", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_TAX)
            Me.columninv_Number = New Global.System.Data.DataColumn("inv_Number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_Number)
            Me.columninv_PaymentDate = New Global.System.Data.DataColumn("inv_PaymentDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_PaymentDate)
            Me.columnbsp_CancelationPenalty = New Global.System.Data.DataColumn("bsp_CancelationPenalty", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbsp_CancelationPenalty)
            Me.columnRepjegyszam = New Global.System.Data.DataColumn("Repjegyszam", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRepjegyszam)
            Me.columnKiallitasDatuma = New Global.System.Data.DataColumn("KiallitasDatuma", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKiallitasDatuma)
            Me.columnoffice_Name = New Global.System.Data.DataColumn("office_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_Name)
            Me.columnbsp_FlightTicketNumber = New Global.System.Data.DataColumn("bsp_FlightTicketNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbsp_FlightTicketNumber)
            Me.columnbsp_MakeoutDate = New Global.System.Data.DataColumn("bsp_MakeoutDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbsp_MakeoutDate)
            Me.columnIroda = New Global.System.Data.DataColumn("Iroda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIroda)
            Me.columnbsp_Month = New Global.System.Data.DataColumn("bsp_Month", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbsp_Month)
            Me.columnoffice_PCC = New Global.System.Data.DataColumn("office_PCC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_PCC)
            Me.columnft_RegistrationFee = New Global.System.Data.DataColumn("ft_RegistrationFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_RegistrationFee)
            Me.columnft_Discount2 = New Global.System.Data.DataColumn("ft_Discount2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_Discount2)
            Me.columnft_TAXExtra = New Global.System.Data.DataColumn("ft_TAXExtra", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_TAXExtra)
            Me.columnft_PositionNumber = New Global.System.Data.DataColumn("ft_PositionNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnft_PositionNumber)
            Me.columnsupp_Number = New Global.System.Data.DataColumn("supp_Number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_Number)
        End Sub
        
        Public Function NewisvBSPRow() As isvBSPRow
            Return CType(Me.NewRow,isvBSPRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New isvBSPRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(isvBSPRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent isvBSPRowChanged(Me, New isvBSPRowChangeEvent(CType(e.Row,isvBSPRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent isvBSPRowChanging(Me, New isvBSPRowChangeEvent(CType(e.Row,isvBSPRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent isvBSPRowDeleted(Me, New isvBSPRowChangeEvent(CType(e.Row,isvBSPRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent isvBSPRowDeleting(Me, New isvBSPRowChangeEvent(CType(e.Row,isvBSPRow), e.Action))
        End Sub
        
        Public Sub RemoveisvBSPRow(ByVal row As isvBSPRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class isvBSPRow
        Inherits Global.System.Data.DataRow
        
        Private tableisvBSP As isvBSPDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableisvBSP = CType(Me.Table,isvBSPDataTable)
        End Sub
        
        Public Property bsp_bsptranstype_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBSP.bsp_bsptranstype_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBSP.bsp_bsptranstype_UniIdColumn) = value
            End Set
        End Property
        
        Public Property bsp_IATACode() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBSP.bsp_IATACodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBSP.bsp_IATACodeColumn) = value
            End Set
        End Property
        
        Public Property bsp_PriceGross() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvBSP.bsp_PriceGrossColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBSP.bsp_PriceGrossColumn) = value
            End Set
        End Property
        
        Public Property bsp_AirLineCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBSP.bsp_AirLineCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBSP.bsp_AirLineCodeColumn) = value
            End Set
        End Property
        
        Public Property bsp_QUALARAPriceGross() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvBSP.bsp_QUALARAPriceGrossColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBSP.bsp_QUALARAPriceGrossColumn) = value
            End Set
        End Property
        
        Public Property bsp_Tax() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvBSP.bsp_TaxColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBSP.bsp_TaxColumn) = value
            End Set
        End Property
        
        Public Property bsp_Commission() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvBSP.bsp_CommissionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBSP.bsp_CommissionColumn) = value
            End Set
        End Property
        
        Public Property bsp_CommissionRate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvBSP.bsp_CommissionRateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBSP.bsp_CommissionRateColumn) = value
            End Set
        End Property
        
        Public Property bsp_QUALARA() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBSP.bsp_QUALARAColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBSP.bsp_QUALARAColumn) = value
            End Set
        End Property
        
        Public Property ft_Price() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvBSP.ft_PriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBSP.ft_PriceColumn) = value
            End Set
        End Property
        
        Public Property ft_Discount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvBSP.ft_DiscountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBSP.ft_DiscountColumn) = value
            End Set
        End Property
        
        Public Property ft_DiscountPercent() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvBSP.ft_DiscountPercentColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBSP.ft_DiscountPercentColumn) = value
            End Set
        End Property
        
        Public Property ft_TAX() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvBSP.ft_TAXColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBSP.ft_TAXColumn) = value
            End Set
        End Property
        
        Public Property inv_Number() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBSP.inv_NumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBSP.inv_NumberColumn) = value
            End Set
        End Property
        
        Public Property inv_PaymentDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvBSP.inv_PaymentDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBSP.inv_PaymentDateColumn) = value
            End Set
        End Property
        
        Public Property bsp_CancelationPenalty() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvBSP.bsp_CancelationPenaltyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBSP.bsp_CancelationPenaltyColumn) = value
            End Set
        End Property
        
        Public Property Repjegyszam() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBSP.RepjegyszamColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBSP.RepjegyszamColumn) = value
            End Set
        End Property
        
        Public Property KiallitasDatuma() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvBSP.KiallitasDatumaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBSP.KiallitasDatumaColumn) = value
            End Set
        End Property
        
        Public Property office_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBSP.office_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBSP.office_NameColumn) = value
            End Set
        End Property
        
        Public Property bsp_FlightTicketNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBSP.bsp_FlightTicketNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBSP.bsp_FlightTicketNumberColumn) = value
            End Set
        End Property
        
        Public Property bsp_MakeoutDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvBSP.bsp_MakeoutDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBSP.bsp_MakeoutDateColumn) = value
            End Set
        End Property
        
        Public Property Iroda() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBSP.IrodaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBSP.IrodaColumn) = value
            End Set
        End Property
        
        Public Property bsp_Month() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvBSP.bsp_MonthColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBSP.bsp_MonthColumn) = value
            End Set
        End Property
        
        Public Property office_PCC() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBSP.office_PCCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBSP.office_PCCColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
