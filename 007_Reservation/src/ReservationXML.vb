' Strongly typed access to a System.Data.DataSet named ReservationXML. Its nested row class
' exposes each column of its table as a typed property: reading a property converts the stored
' cell object to the property's type, and setting one writes the value straight into the row. A
' cell holding DBNull cannot be read through its property and fails with a StrongTypingException,
' so callers test the matching Is...Null function first and clear a cell with the matching
' Set...Null sub. Every accessor finds its DataColumn through the row's table field, so the row
' must be bound to that table before any of them runs. A small EventArgs class pairs a row with
' the DataRowAction applied to it, and a second DataTable declares row events and one DataColumn
' field per column for another table.
Option Strict Off
Option Explicit On

Partial Public Class ReservationXML
    Inherits Global.System.Data.DataSet
    
    Partial Public Class istReservationDetailRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Table this row belongs to. Every typed property and every Is/Set...Null member reads its
        ''' DataColumn from here, so if this field were Nothing each accessor would throw
        ''' NullReferenceException before it touched the cell.
        ''' </summary>
        Private tableistReservationDetail As istReservationDetailDataTable
        
        ''' <summary>
        ''' Decimal view of the PriceVAT cell. A read goes through the DataRow indexer with the
        ''' column object and then a Decimal conversion, and a write stores the boxed Decimal in the
        ''' same cell.
        ''' </summary>
        Public Property resdet_PriceVAT() As Decimal
            Get
                ' Only InvalidCastException is caught here; any other exception from the indexer
                ' passes through unchanged, such as DeletedRowInaccessibleException for a deleted
                ' row.
                Try 
                    ' Me(column) returns the current version of the cell as Object. A stored
                    ' DBNull cannot become a Decimal, so it raises the InvalidCastException
                    ' handled below.
                    Return CType(Me(Me.tableistReservationDetail.resdet_PriceVATColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    ' The cast failure is rethrown as System.Data.StrongTypingException with the
                    ' original as InnerException, so callers see one exception type for an empty
                    ' cell in any column.
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' In VB, assigning Nothing to a Decimal gives 0, so this setter stores 0 and never
                ' DBNull; Setresdet_PriceVATNull is the way to empty the cell.
                Me(Me.tableistReservationDetail.resdet_PriceVATColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same read, convert and rethrow pattern as resdet_PriceVAT. The Brokerage,
        ''' BrokeragePercent and BrokeragePercentBit cells are separate columns, and setting one of
        ''' them leaves the others as they were.
        ''' </summary>
        Public Property resdet_Brokerage() As Decimal
            Get
                Try 
                    ' Example: a cell holding 12.5D returns 12.5, while a cell holding DBNull goes
                    ' to the handler below and throws instead of returning 0.
                    Return CType(Me(Me.tableistReservationDetail.resdet_BrokerageColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.resdet_BrokerageColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A Decimal cell stored on its own. Writing it does not recompute resdet_DiscountPercent
        ''' or resdet_DiscountPercentBit, and writing those does not change this one.
        ''' </summary>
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
        
        ''' <summary>
        ''' Integer view of the Person cell. Where the cell may be empty, check Isresdet_PersonNull
        ''' first, because a DBNull here throws instead of yielding 0.
        ''' </summary>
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
        
        ''' <summary>
        ''' Writes go through the DataRow indexer, so the table's ColumnChanging and ColumnChanged
        ''' events fire on each assignment. Inside a BeginEdit session the new value stays in the
        ''' Proposed version until EndEdit.
        ''' </summary>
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
        
        ''' <summary>
        ''' PriceSum is its own stored column. This getter returns the cell as it is and does not
        ''' derive it from the amount, person or price cells.
        ''' </summary>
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
        
        ''' <summary>
        ''' Converts the cell to a VB Date (System.DateTime). An empty cell takes the same
        ''' StrongTypingException path as the numeric properties.
        ''' </summary>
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
        
        ''' <summary>
        ''' Read and written independently of resdet_DateFrom; neither accessor compares the two
        ''' dates.
        ''' </summary>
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
        
        ''' <summary>
        ''' Integer id cell. Writing 0 through this setter stores the value 0, which is distinct
        ''' from an empty cell; only the empty cell makes Isresdet_supply_UniIdNull return True.
        ''' </summary>
        Public Property resdet_supply_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.resdet_supply_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.resdet_supply_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The Decimal is returned as stored, with no scaling. A cell holding 10 reads back as 10,
        ''' and a cell holding 0.1 reads back as 0.1.
        ''' </summary>
        Public Property resdet_DiscountPercent() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.resdet_DiscountPercentColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.resdet_DiscountPercentColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean view. An empty cell throws instead of reading as False, so callers that want
        ''' missing to mean False must test Isresdet_DiscountPercentBitNull first.
        ''' </summary>
        Public Property resdet_DiscountPercentBit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.resdet_DiscountPercentBitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.resdet_DiscountPercentBitColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal cell read and written with the same pattern as resdet_DiscountPercent, and
        ''' equally independent of the Brokerage amount.
        ''' </summary>
        Public Property resdet_BrokeragePercent() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.resdet_BrokeragePercentColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.resdet_BrokeragePercentColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean cell. An empty value throws on read, exactly as for resdet_DiscountPercentBit.
        ''' </summary>
        Public Property resdet_BrokeragePercentBit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.resdet_BrokeragePercentBitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.resdet_BrokeragePercentBitColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal cell handled like the other price cells. The getter applies no conversion based
        ''' on resdet_supplycurr_UniId.
        ''' </summary>
        Public Property resdet_SupplyPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.resdet_SupplyPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.resdet_SupplyPriceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer id cell. Clear it with Setresdet_servprice_UniIdNull, because assigning Nothing
        ''' here stores 0.
        ''' </summary>
        Public Property resdet_servprice_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.resdet_servprice_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.resdet_servprice_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean cell. In VB, Nothing assigned to a Boolean is False, so this setter cannot empty
        ''' the cell; use Setresdet_InvoiceableNull for that.
        ''' </summary>
        Public Property resdet_Invoiceable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.resdet_InvoiceableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.resdet_InvoiceableColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean cell with the same rules as resdet_Invoiceable: an empty cell throws on read,
        ''' and Setresdet_InsuredNull is the way to clear it.
        ''' </summary>
        Public Property resdet_Insured() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.resdet_InsuredColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.resdet_InsuredColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean cell. It is an ordinary stored value, and writing it triggers nothing beyond the
        ''' normal cell-change events.
        ''' </summary>
        Public Property resdet_Generated() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.resdet_GeneratedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.resdet_GeneratedColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer id cell. Its null test is Isresdet_resturn_UniIdNull, and it follows the same
        ''' convert-or-throw rule as the other ids.
        ''' </summary>
        Public Property resdet_resturn_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.resdet_resturn_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.resdet_resturn_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer id cell. A DBNull read fails, while a stored 0 reads back as 0.
        ''' </summary>
        Public Property resdet_accomroomtype_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.resdet_accomroomtype_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.resdet_accomroomtype_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer id cell. Nothing in this row ties its value to resdet_SupplyPrice when either
        ''' one changes.
        ''' </summary>
        Public Property resdet_supplycurr_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.resdet_supplycurr_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.resdet_supplycurr_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String view. Because String is a reference type, this is the only property here where
        ''' the value itself could be Nothing, but the getter still treats a DBNull cell as a
        ''' failure and throws.
        ''' </summary>
        Public Property resdet_ForeignName() As String
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.resdet_ForeignNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.resdet_ForeignNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' An ordinary data cell, separate from the DataRow.RowState the base class tracks. Writing
        ''' it marks an Unchanged row as Modified, like any other cell write outside an edit
        ''' session.
        ''' </summary>
        Public Property resdet_RowState() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistReservationDetail.resdet_RowStateColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistReservationDetail.resdet_RowStateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DataRow.IsNull returns True only when the current version of the cell holds DBNull. It
        ''' does not throw for an empty cell, which makes it the guard to call before reading a
        ''' typed value.
        ''' </summary>
        Public Function Isresdet_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.resdet_SysActiveColumn)
        End Function
        
        ''' <summary>
        ''' Writes Convert.DBNull, the same object as DBNull.Value, through the indexer, so the
        ''' usual change events fire. If the column has AllowDBNull set to False, this assignment
        ''' throws NoNullAllowedException.
        ''' </summary>
        Public Sub Setresdet_SysActiveNull()
            Me(Me.tableistReservationDetail.resdet_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Same IsNull test as above, applied to the res_TechId column.
        ''' </summary>
        Public Function Isresdet_res_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.resdet_res_TechIdColumn)
        End Function
        
        ''' <summary>
        ''' Clears res_TechId to DBNull, subject to the same AllowDBNull rule as
        ''' Setresdet_SysActiveNull.
        ''' </summary>
        Public Sub Setresdet_res_TechIdNull()
            Me(Me.tableistReservationDetail.resdet_res_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for progserv_UniId. It tells an empty cell apart from any stored id, including
        ''' 0.
        ''' </summary>
        Public Function Isresdet_progserv_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.resdet_progserv_UniIdColumn)
        End Function
        
        Public Sub Setresdet_progserv_UniIdNull()
            Me(Me.tableistReservationDetail.resdet_progserv_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for accom_UniId, using the same IsNull rule.
        ''' </summary>
        Public Function Isresdet_accom_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.resdet_accom_UniIdColumn)
        End Function
        
        Public Sub Setresdet_accom_UniIdNull()
            Me(Me.tableistReservationDetail.resdet_accom_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for transgroup_UniId.
        ''' </summary>
        Public Function Isresdet_transgroup_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.resdet_transgroup_UniIdColumn)
        End Function
        
        Public Sub Setresdet_transgroup_UniIdNull()
            Me(Me.tableistReservationDetail.resdet_transgroup_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for client_TechId.
        ''' </summary>
        Public Function Isresdet_client_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.resdet_client_TechIdColumn)
        End Function
        
        Public Sub Setresdet_client_TechIdNull()
            Me(Me.tableistReservationDetail.resdet_client_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for unittype_UniId.
        ''' </summary>
        Public Function Isresdet_unittype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.resdet_unittype_UniIdColumn)
        End Function
        
        Public Sub Setresdet_unittype_UniIdNull()
            Me(Me.tableistReservationDetail.resdet_unittype_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for realizeservice_TechId.
        ''' </summary>
        Public Function Isresdet_realizeservice_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.resdet_realizeservice_TechIdColumn)
        End Function
        
        Public Sub Setresdet_realizeservice_TechIdNull()
            Me(Me.tableistReservationDetail.resdet_realizeservice_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for the Name cell. A stored string, whatever its content, returns False.
        ''' </summary>
        Public Function Isresdet_NameNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.resdet_NameColumn)
        End Function
        
        Public Sub Setresdet_NameNull()
            Me(Me.tableistReservationDetail.resdet_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for PriceGross, which also reports an empty cell without throwing.
        ''' </summary>
        Public Function Isresdet_PriceGrossNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.resdet_PriceGrossColumn)
        End Function
        
        Public Sub Setresdet_PriceGrossNull()
            Me(Me.tableistReservationDetail.resdet_PriceGrossColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for Margin.
        ''' </summary>
        Public Function Isresdet_MarginNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.resdet_MarginColumn)
        End Function
        
        Public Sub Setresdet_MarginNull()
            Me(Me.tableistReservationDetail.resdet_MarginColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for resdet_PriceVAT. Call it before reading the price, because the getter throws
        ''' on an empty cell instead of returning 0.
        ''' </summary>
        Public Function Isresdet_PriceVATNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.resdet_PriceVATColumn)
        End Function
        
        ''' <summary>
        ''' The counterpart of the PriceVAT setter: it is the only member here that can put DBNull
        ''' back into that cell.
        ''' </summary>
        Public Sub Setresdet_PriceVATNull()
            Me(Me.tableistReservationDetail.resdet_PriceVATColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isresdet_BrokerageNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.resdet_BrokerageColumn)
        End Function
        
        Public Sub Setresdet_BrokerageNull()
            Me(Me.tableistReservationDetail.resdet_BrokerageColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for resdet_Discount. True means no value is stored, which is not the same as a
        ''' discount of 0.
        ''' </summary>
        Public Function Isresdet_DiscountNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.resdet_DiscountColumn)
        End Function
        
        Public Sub Setresdet_DiscountNull()
            Me(Me.tableistReservationDetail.resdet_DiscountColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Example: after Setresdet_PersonNull this returns True and reading resdet_Person throws;
        ''' after resdet_Person = 2 it returns False and the getter yields 2.
        ''' </summary>
        Public Function Isresdet_PersonNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.resdet_PersonColumn)
        End Function
        
        Public Sub Setresdet_PersonNull()
            Me(Me.tableistReservationDetail.resdet_PersonColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for resdet_Amount, with the same True-means-DBNull rule.
        ''' </summary>
        Public Function Isresdet_AmountNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.resdet_AmountColumn)
        End Function
        
        Public Sub Setresdet_AmountNull()
            Me(Me.tableistReservationDetail.resdet_AmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for resdet_PriceSum. The sum cell is never filled in automatically, so it can be
        ''' empty even when other price cells hold values.
        ''' </summary>
        Public Function Isresdet_PriceSumNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.resdet_PriceSumColumn)
        End Function
        
        Public Sub Setresdet_PriceSumNull()
            Me(Me.tableistReservationDetail.resdet_PriceSumColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Test the DateFrom and DateTo guards separately, since either date cell can be empty
        ''' while the other is set.
        ''' </summary>
        Public Function Isresdet_DateFromNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.resdet_DateFromColumn)
        End Function
        
        Public Sub Setresdet_DateFromNull()
            Me(Me.tableistReservationDetail.resdet_DateFromColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isresdet_DateToNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.resdet_DateToColumn)
        End Function
        
        Public Sub Setresdet_DateToNull()
            Me(Me.tableistReservationDetail.resdet_DateToColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for resdet_supply_UniId, telling an empty cell apart from a stored id.
        ''' </summary>
        Public Function Isresdet_supply_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.resdet_supply_UniIdColumn)
        End Function
        
        Public Sub Setresdet_supply_UniIdNull()
            Me(Me.tableistReservationDetail.resdet_supply_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isresdet_DiscountPercentNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.resdet_DiscountPercentColumn)
        End Function
        
        Public Sub Setresdet_DiscountPercentNull()
            Me(Me.tableistReservationDetail.resdet_DiscountPercentColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for the Boolean DiscountPercentBit cell. A stored False returns False here; only
        ''' DBNull returns True.
        ''' </summary>
        Public Function Isresdet_DiscountPercentBitNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.resdet_DiscountPercentBitColumn)
        End Function
        
        Public Sub Setresdet_DiscountPercentBitNull()
            Me(Me.tableistReservationDetail.resdet_DiscountPercentBitColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isresdet_BrokeragePercentNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.resdet_BrokeragePercentColumn)
        End Function
        
        Public Sub Setresdet_BrokeragePercentNull()
            Me(Me.tableistReservationDetail.resdet_BrokeragePercentColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for BrokeragePercentBit, following the same rule as DiscountPercentBit.
        ''' </summary>
        Public Function Isresdet_BrokeragePercentBitNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.resdet_BrokeragePercentBitColumn)
        End Function
        
        Public Sub Setresdet_BrokeragePercentBitNull()
            Me(Me.tableistReservationDetail.resdet_BrokeragePercentBitColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isresdet_SupplyPriceNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.resdet_SupplyPriceColumn)
        End Function
        
        Public Sub Setresdet_SupplyPriceNull()
            Me(Me.tableistReservationDetail.resdet_SupplyPriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isresdet_servprice_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.resdet_servprice_UniIdColumn)
        End Function
        
        Public Sub Setresdet_servprice_UniIdNull()
            Me(Me.tableistReservationDetail.resdet_servprice_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for the Invoiceable Boolean. Together with the getter it gives three states: True,
        ''' False and empty.
        ''' </summary>
        Public Function Isresdet_InvoiceableNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.resdet_InvoiceableColumn)
        End Function
        
        Public Sub Setresdet_InvoiceableNull()
            Me(Me.tableistReservationDetail.resdet_InvoiceableColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isresdet_InsuredNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.resdet_InsuredColumn)
        End Function
        
        Public Sub Setresdet_InsuredNull()
            Me(Me.tableistReservationDetail.resdet_InsuredColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isresdet_GeneratedNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.resdet_GeneratedColumn)
        End Function
        
        Public Sub Setresdet_GeneratedNull()
            Me(Me.tableistReservationDetail.resdet_GeneratedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isresdet_resturn_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.resdet_resturn_UniIdColumn)
        End Function
        
        Public Sub Setresdet_resturn_UniIdNull()
            Me(Me.tableistReservationDetail.resdet_resturn_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isresdet_accomroomtype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.resdet_accomroomtype_UniIdColumn)
        End Function
        
        Public Sub Setresdet_accomroomtype_UniIdNull()
            Me(Me.tableistReservationDetail.resdet_accomroomtype_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isresdet_supplycurr_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.resdet_supplycurr_UniIdColumn)
        End Function
        
        Public Sub Setresdet_supplycurr_UniIdNull()
            Me(Me.tableistReservationDetail.resdet_supplycurr_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for ForeignName. Any stored string returns False; only DBNull returns True.
        ''' </summary>
        Public Function Isresdet_ForeignNameNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.resdet_ForeignNameColumn)
        End Function
        
        Public Sub Setresdet_ForeignNameNull()
            Me(Me.tableistReservationDetail.resdet_ForeignNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests the RowState data cell, not the DataRow's own row state.
        ''' </summary>
        Public Function Isresdet_RowStateNull() As Boolean
            Return Me.IsNull(Me.tableistReservationDetail.resdet_RowStateColumn)
        End Function
        
        ''' <summary>
        ''' Empties the RowState data cell; the DataRow's own state then changes by the normal
        ''' cell-write rules.
        ''' </summary>
        Public Sub Setresdet_RowStateNull()
            Me(Me.tableistReservationDetail.resdet_RowStateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class istReservationDetailRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Assigned only in the constructor and exposed through a ReadOnly property, so an argument
        ''' object always reports the row it was created with.
        ''' </summary>
        Private eventRow As istReservationDetailRow
        
        ''' <summary>
        ''' A System.Data.DataRowAction value such as Add, Change, Delete or Commit, kept as it was
        ''' passed in.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores both arguments without validation, so a Nothing row is kept as Nothing.
        ''' </summary>
        Public Sub New(ByVal row As istReservationDetailRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the row passed to the constructor; this is the same object reference, not a
        ''' copy.
        ''' </summary>
        Public ReadOnly Property Row() As istReservationDetailRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the action passed to the constructor, unchanged.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Partial Public Class istReservationDetailContDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' A typed event named after DataTable.RowChanged. Declaring it does nothing by itself;
        ''' handlers run only when code in this class raises it with RaiseEvent.
        ''' </summary>
        Public Event istReservationDetailContRowChanged As istReservationDetailContRowChangeEventHandler
        
        ''' <summary>
        ''' Named after DataTable.RowDeleted, which the base class fires after a row has been marked
        ''' deleted.
        ''' </summary>
        Public Event istReservationDetailContRowDeleted As istReservationDetailContRowChangeEventHandler
        
        ''' <summary>
        ''' Named after DataTable.RowDeleting, which the base class fires before RowDeleted for the
        ''' same row.
        ''' </summary>
        Public Event istReservationDetailContRowDeleting As istReservationDetailContRowChangeEventHandler
        
        ''' <summary>
        ''' Each column field holds one DataColumn object, so cell lookups can index a row by that
        ''' object instead of by a column name string.
        ''' </summary>
        Private columnresdetcont_UniId As Global.System.Data.DataColumn
        
        Private columnresdetcont_SysActive As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Holds an id column whose name carries the resdet prefix; no DataRelation links it to
        ''' another table in this declaration.
        ''' </summary>
        Private columnresdetcont_resdet_UniId As Global.System.Data.DataColumn
        
        Private columnresdetcont_transcont_UniId As Global.System.Data.DataColumn
        
        Private columnresdetcont_transstage_UniId As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Column object for HeadCount. Its value type is decided where the column is created, not
        ''' here.
        ''' </summary>
        Private columnresdetcont_HeadCount As Global.System.Data.DataColumn
        
        Private columnresdetcont_accomcont_UniId As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Column object for Amount, separate from the Amount column of istReservationDetail.
        ''' </summary>
        Private columnresdetcont_Amount As Global.System.Data.DataColumn
        
        Private columnresdetcont_headcont_UniId As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Request and Requested are two separate column objects; nothing in this declaration links
        ''' their values.
        ''' </summary>
        Private columnresdetcont_Request As Global.System.Data.DataColumn
        
        Private columnresdetcont_Requested As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' A data column named RowState, separate from the DataRow.RowState that the base DataRow
        ''' tracks for each row.
        ''' </summary>
        Private columnresdetcont_RowState As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Column object for Status. Its allowed values are not constrained by this declaration.
        ''' </summary>
        Private columnresdetcont_Status As Global.System.Data.DataColumn
    End Class
    
End Class
