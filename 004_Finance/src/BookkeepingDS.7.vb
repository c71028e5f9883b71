' Typed accessors for one row of the isvBookkeeping_InsuranceInvoice table: value properties that
' read and write single columns with a fixed .NET type, and Is...Null / Set...Null members that
' test for or store DBNull in a given column. Every member reaches its column through the row's
' tableisvBookkeeping_InsuranceInvoice reference, so all values live in the DataRow's own storage
' and no state is kept in fields here. The typed getters turn a DBNull cell into a
' StrongTypingException, so a caller should ask the matching Is...Null function before reading a
' column that may be empty, and should use Set...Null to empty one. The row carries columns under
' several name prefixes (insinv_, curr_, currrate_, insco_, insinvdet_), and all of them are
' handled through the same table reference.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Text

Partial Public Class BookkeepingDS
    Inherits DataSet

    Partial Public Class isvBookkeeping_InsuranceInvoiceRow
        Inherits DataRow

        ''' <summary>
        ''' Exposes the insinvdet_insinv_UniId cell as an Integer. The getter converts the boxed
        ''' cell with CType, and the setter hands the argument to the row's Object-typed indexer.
        ''' </summary>
        Public Property insinvdet_insinv_UniId() As Integer
            Get
                ' The Try only translates a failed cast. A DBNull cell cannot become an Integer,
                ' so CType throws InvalidCastException, and the catch rethrows it as
                ' StrongTypingException with the original as InnerException. For example, a cell
                ' holding 42 returns 42, while a DBNull cell throws.
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InsuranceInvoice.insinvdet_insinv_UniIdColumn),Integer)
                Catch e As InvalidCastException
                    ' Only InvalidCastException is caught. Any other exception from the indexer
                    ' passes up unchanged.
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                ' Writing through the indexer follows DataRow's normal change path. The value is
                ' checked against the column's DataType and constraints, the table's
                ' ColumnChanging and ColumnChanged events fire, and outside an explicit BeginEdit
                ' an Unchanged row becomes Modified. This setter cannot store DBNull;
                ' Setinsinvdet_insinv_UniIdNull does that.
                Me(Me.tableisvBookkeeping_InsuranceInvoice.insinvdet_insinv_UniIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Text version of the same pattern for insinvdet_InsNumber. VB's CType does not turn
        ''' DBNull into Nothing or an empty string, so an empty cell throws here just as it does for
        ''' the numeric properties.
        ''' </summary>
        Public Property insinvdet_InsNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InsuranceInvoice.insinvdet_InsNumberColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' The string is stored as given. If the column has a MaxLength, a longer value
                ' makes the indexer throw instead of truncating.
                Me(Me.tableisvBookkeeping_InsuranceInvoice.insinvdet_InsNumberColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' insinvdet_Price is typed Decimal, so a stored amount such as 0.10 comes back exactly,
        ''' without the binary rounding a Double would add.
        ''' </summary>
        Public Property insinvdet_Price() As Decimal
            Get
                Try 
                    ' Example: a cell holding 12.50D returns 12.50. A DBNull cell fails the cast,
                    ' and the catch below converts the error.
                    Return CType(Me(Me.tableisvBookkeeping_InsuranceInvoice.insinvdet_PriceColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableisvBookkeeping_InsuranceInvoice.insinvdet_PriceColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer count for insinvdet_Amount. Its getter has the same DBNull behaviour as the
        ''' other typed properties.
        ''' </summary>
        Public Property insinvdet_Amount() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InsuranceInvoice.insinvdet_AmountColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                ' The value is stored as it is passed. Nothing here checks sign or range beyond
                ' what the column itself enforces, so 0 or a negative number is written like any
                ' other.
                Me(Me.tableisvBookkeeping_InsuranceInvoice.insinvdet_AmountColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' String accessor for insinvdet_Name. A stored empty string reads back as "", and only
        ''' DBNull makes the getter throw.
        ''' </summary>
        Public Property insinvdet_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InsuranceInvoice.insinvdet_NameColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableisvBookkeeping_InsuranceInvoice.insinvdet_NameColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' insinvdet_SumPrice is a separate stored column. This class does not compute it from
        ''' insinvdet_Price and insinvdet_Amount, so writing one of them leaves the others
        ''' untouched. Any relation between the three must be kept by the caller or by the table
        ''' definition.
        ''' </summary>
        Public Property insinvdet_SumPrice() As Decimal
            Get
                Try 
                    ' Same conversion as the price getter: a Decimal cell is returned as is, and a
                    ' DBNull cell throws StrongTypingException.
                    Return CType(Me(Me.tableisvBookkeeping_InsuranceInvoice.insinvdet_SumPriceColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableisvBookkeeping_InsuranceInvoice.insinvdet_SumPriceColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' String accessor for insinvdet_Constant. It follows the same read/throw and write rules
        ''' as insinvdet_Name.
        ''' </summary>
        Public Property insinvdet_Constant() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InsuranceInvoice.insinvdet_ConstantColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableisvBookkeeping_InsuranceInvoice.insinvdet_ConstantColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer accessor for insinvdet_ins_UniId. It is a different column from
        ''' insinvdet_insinv_UniId above, and writing one never changes the other.
        ''' </summary>
        Public Property insinvdet_ins_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_InsuranceInvoice.insinvdet_ins_UniIdColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableisvBookkeeping_InsuranceInvoice.insinvdet_ins_UniIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Start of the null-test and null-store pairs. Each test asks DataRow.IsNull about one
        ''' column, and IsNull is True only when the cell holds DBNull; an empty string, 0 or False
        ''' counts as a value.
        ''' </summary>
        Public Function Isinsinv_SysActiveNull() As Boolean
            ' IsNull reads the row's current values. A Deleted row has none, so calling this on
            ' such a row throws instead of returning.
            Return Me.IsNull(Me.tableisvBookkeeping_InsuranceInvoice.insinv_SysActiveColumn)
        End Function

        ''' <summary>
        ''' Each Set...Null procedure stores System.Convert.DBNull, which is the same object as
        ''' DBNull.Value. This is how a column is emptied, since a typed setter taking a value type
        ''' cannot express "no value".
        ''' </summary>
        Public Sub Setinsinv_SysActiveNull()
            ' The assignment fails with NoNullAllowedException when the column's AllowDBNull is
            ' False. Like any indexer write, it also raises the column change events and can
            ' change the RowState.
            Me(Me.tableisvBookkeeping_InsuranceInvoice.insinv_SysActiveColumn) = System.Convert.DBNull
        End Sub

        Public Function Isinsinv_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InsuranceInvoice.insinv_NameColumn)
        End Function

        ''' <summary>
        ''' Clearing leaves DBNull, not "". Isinsinv_NameNull then returns True, whereas a stored
        ''' empty string would make it return False.
        ''' </summary>
        Public Sub Setinsinv_NameNull()
            Me(Me.tableisvBookkeeping_InsuranceInvoice.insinv_NameColumn) = System.Convert.DBNull
        End Sub

        Public Function Isinsinv_PostcodeNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InsuranceInvoice.insinv_PostcodeColumn)
        End Function

        Public Sub Setinsinv_PostcodeNull()
            Me(Me.tableisvBookkeeping_InsuranceInvoice.insinv_PostcodeColumn) = System.Convert.DBNull
        End Sub

        Public Function Isinsinv_CityNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InsuranceInvoice.insinv_CityColumn)
        End Function

        Public Sub Setinsinv_CityNull()
            Me(Me.tableisvBookkeeping_InsuranceInvoice.insinv_CityColumn) = System.Convert.DBNull
        End Sub

        Public Function Isinsinv_AddressNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InsuranceInvoice.insinv_AddressColumn)
        End Function

        Public Sub Setinsinv_AddressNull()
            Me(Me.tableisvBookkeeping_InsuranceInvoice.insinv_AddressColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' For Integer id columns such as insinv_country_UniId, DBNull is the only "no value" these
        ''' members offer. A stored 0 is an ordinary value, and IsNull reports False for it.
        ''' </summary>
        Public Function Isinsinv_country_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InsuranceInvoice.insinv_country_UniIdColumn)
        End Function

        Public Sub Setinsinv_country_UniIdNull()
            Me(Me.tableisvBookkeeping_InsuranceInvoice.insinv_country_UniIdColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Date cells follow the same rule. DateTime.MinValue, for instance, is a real value to
        ''' IsNull and not an empty one.
        ''' </summary>
        Public Function Isinsinv_MakeOutDateNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InsuranceInvoice.insinv_MakeOutDateColumn)
        End Function

        Public Sub Setinsinv_MakeOutDateNull()
            Me(Me.tableisvBookkeeping_InsuranceInvoice.insinv_MakeOutDateColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' insinv_FulfilmentDateFrom and insinv_FulfilmentDateTo are tested and cleared
        ''' independently. Clearing one leaves the other in place, and nothing here checks their
        ''' order.
        ''' </summary>
        Public Function Isinsinv_FulfilmentDateFromNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InsuranceInvoice.insinv_FulfilmentDateFromColumn)
        End Function

        Public Sub Setinsinv_FulfilmentDateFromNull()
            Me(Me.tableisvBookkeeping_InsuranceInvoice.insinv_FulfilmentDateFromColumn) = System.Convert.DBNull
        End Sub

        Public Function Isinsinv_FulfilmentDateToNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InsuranceInvoice.insinv_FulfilmentDateToColumn)
        End Function

        Public Sub Setinsinv_FulfilmentDateToNull()
            Me(Me.tableisvBookkeeping_InsuranceInvoice.insinv_FulfilmentDateToColumn) = System.Convert.DBNull
        End Sub

        Public Function Isinsinv_DeadlineDateNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InsuranceInvoice.insinv_DeadlineDateColumn)
        End Function

        Public Sub Setinsinv_DeadlineDateNull()
            Me(Me.tableisvBookkeeping_InsuranceInvoice.insinv_DeadlineDateColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Same DBNull test for insinv_PaymentDate. Whether a payment date and the insinv_Paid flag
        ''' agree is not checked by these members.
        ''' </summary>
        Public Function Isinsinv_PaymentDateNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InsuranceInvoice.insinv_PaymentDateColumn)
        End Function

        Public Sub Setinsinv_PaymentDateNull()
            Me(Me.tableisvBookkeeping_InsuranceInvoice.insinv_PaymentDateColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' insinv_StornoDate, insinv_Storno and insinv_StornoNumber each have their own pair.
        ''' Clearing one never clears the others.
        ''' </summary>
        Public Function Isinsinv_StornoDateNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InsuranceInvoice.insinv_StornoDateColumn)
        End Function

        Public Sub Setinsinv_StornoDateNull()
            Me(Me.tableisvBookkeeping_InsuranceInvoice.insinv_StornoDateColumn) = System.Convert.DBNull
        End Sub

        Public Function Isinsinv_PrintedNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InsuranceInvoice.insinv_PrintedColumn)
        End Function

        Public Sub Setinsinv_PrintedNull()
            Me(Me.tableisvBookkeeping_InsuranceInvoice.insinv_PrintedColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Clearing insinv_PrintCount stores DBNull, which IsNull tells apart from a count of 0.
        ''' insinv_Printed is left as it was.
        ''' </summary>
        Public Function Isinsinv_PrintCountNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InsuranceInvoice.insinv_PrintCountColumn)
        End Function

        Public Sub Setinsinv_PrintCountNull()
            Me(Me.tableisvBookkeeping_InsuranceInvoice.insinv_PrintCountColumn) = System.Convert.DBNull
        End Sub

        Public Function Isinsinv_StornoNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InsuranceInvoice.insinv_StornoColumn)
        End Function

        Public Sub Setinsinv_StornoNull()
            Me(Me.tableisvBookkeeping_InsuranceInvoice.insinv_StornoColumn) = System.Convert.DBNull
        End Sub

        Public Function Isinsinv_CommentNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InsuranceInvoice.insinv_CommentColumn)
        End Function

        Public Sub Setinsinv_CommentNull()
            Me(Me.tableisvBookkeeping_InsuranceInvoice.insinv_CommentColumn) = System.Convert.DBNull
        End Sub

        Public Function Isinsinv_StornoNumberNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InsuranceInvoice.insinv_StornoNumberColumn)
        End Function

        Public Sub Setinsinv_StornoNumberNull()
            Me(Me.tableisvBookkeeping_InsuranceInvoice.insinv_StornoNumberColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' insinv_Number and insinv_StornoNumber are separate cells, and neither pair reads or
        ''' writes the other.
        ''' </summary>
        Public Function Isinsinv_NumberNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InsuranceInvoice.insinv_NumberColumn)
        End Function

        Public Sub Setinsinv_NumberNull()
            Me(Me.tableisvBookkeeping_InsuranceInvoice.insinv_NumberColumn) = System.Convert.DBNull
        End Sub

        Public Function Isinsinv_office_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InsuranceInvoice.insinv_office_TechIdColumn)
        End Function

        Public Sub Setinsinv_office_TechIdNull()
            Me(Me.tableisvBookkeeping_InsuranceInvoice.insinv_office_TechIdColumn) = System.Convert.DBNull
        End Sub

        Public Function Isinsinv_user_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InsuranceInvoice.insinv_user_TechIdColumn)
        End Function

        Public Sub Setinsinv_user_TechIdNull()
            Me(Me.tableisvBookkeeping_InsuranceInvoice.insinv_user_TechIdColumn) = System.Convert.DBNull
        End Sub

        Public Function Isinsinv_payment_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InsuranceInvoice.insinv_payment_UniIdColumn)
        End Function

        Public Sub Setinsinv_payment_UniIdNull()
            Me(Me.tableisvBookkeeping_InsuranceInvoice.insinv_payment_UniIdColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' insinv_Price and insinvdet_Price are different columns on the same row. This pair
        ''' touches only insinv_Price.
        ''' </summary>
        Public Function Isinsinv_PriceNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InsuranceInvoice.insinv_PriceColumn)
        End Function

        Public Sub Setinsinv_PriceNull()
            Me(Me.tableisvBookkeeping_InsuranceInvoice.insinv_PriceColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' insinv_insco_TechId is its own column. Clearing it does not affect insco_TechId or
        ''' insco_UniId further down, and no link between them is enforced here.
        ''' </summary>
        Public Function Isinsinv_insco_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InsuranceInvoice.insinv_insco_TechIdColumn)
        End Function

        Public Sub Setinsinv_insco_TechIdNull()
            Me(Me.tableisvBookkeeping_InsuranceInvoice.insinv_insco_TechIdColumn) = System.Convert.DBNull
        End Sub

        Public Function Isinsinv_PaidNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InsuranceInvoice.insinv_PaidColumn)
        End Function

        Public Sub Setinsinv_PaidNull()
            Me(Me.tableisvBookkeeping_InsuranceInvoice.insinv_PaidColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' insinv_curr_UniId, curr_UniId and currrate_curr_UniId are three distinct columns.
        ''' Clearing or testing one ignores the other two.
        ''' </summary>
        Public Function Isinsinv_curr_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InsuranceInvoice.insinv_curr_UniIdColumn)
        End Function

        Public Sub Setinsinv_curr_UniIdNull()
            Me(Me.tableisvBookkeeping_InsuranceInvoice.insinv_curr_UniIdColumn) = System.Convert.DBNull
        End Sub

        Public Function Isinsinv_DeliveredNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InsuranceInvoice.insinv_DeliveredColumn)
        End Function

        Public Sub Setinsinv_DeliveredNull()
            Me(Me.tableisvBookkeeping_InsuranceInvoice.insinv_DeliveredColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' insinv_Delivered and insinv_DeliveredDate are emptied independently, so a row can hold a
        ''' delivered flag with no date, or the reverse.
        ''' </summary>
        Public Function Isinsinv_DeliveredDateNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InsuranceInvoice.insinv_DeliveredDateColumn)
        End Function

        Public Sub Setinsinv_DeliveredDateNull()
            Me(Me.tableisvBookkeeping_InsuranceInvoice.insinv_DeliveredDateColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' From here the pairs cover curr_ columns, then currrate_, insco_ and insinvdet_ ones. All
        ''' are reached through the same table reference as the insinv_ columns above.
        ''' </summary>
        Public Function Iscurr_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InsuranceInvoice.curr_UniIdColumn)
        End Function

        Public Sub Setcurr_UniIdNull()
            Me(Me.tableisvBookkeeping_InsuranceInvoice.curr_UniIdColumn) = System.Convert.DBNull
        End Sub

        Public Function Iscurr_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InsuranceInvoice.curr_SysActiveColumn)
        End Function

        Public Sub Setcurr_SysActiveNull()
            Me(Me.tableisvBookkeeping_InsuranceInvoice.curr_SysActiveColumn) = System.Convert.DBNull
        End Sub

        Public Function Iscurr_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InsuranceInvoice.curr_NameColumn)
        End Function

        Public Sub Setcurr_NameNull()
            Me(Me.tableisvBookkeeping_InsuranceInvoice.curr_NameColumn) = System.Convert.DBNull
        End Sub

        Public Function Iscurr_LongNameNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InsuranceInvoice.curr_LongNameColumn)
        End Function

        Public Sub Setcurr_LongNameNull()
            Me(Me.tableisvBookkeeping_InsuranceInvoice.curr_LongNameColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Same pattern for curr_Cent: IsNull distinguishes DBNull from any stored value, including
        ''' 0.
        ''' </summary>
        Public Function Iscurr_CentNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InsuranceInvoice.curr_CentColumn)
        End Function

        Public Sub Setcurr_CentNull()
            Me(Me.tableisvBookkeeping_InsuranceInvoice.curr_CentColumn) = System.Convert.DBNull
        End Sub

        Public Function Iscurrrate_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InsuranceInvoice.currrate_UniIdColumn)
        End Function

        Public Sub Setcurrrate_UniIdNull()
            Me(Me.tableisvBookkeeping_InsuranceInvoice.currrate_UniIdColumn) = System.Convert.DBNull
        End Sub

        Public Function Iscurrrate_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InsuranceInvoice.currrate_SysActiveColumn)
        End Function

        Public Sub Setcurrrate_SysActiveNull()
            Me(Me.tableisvBookkeeping_InsuranceInvoice.currrate_SysActiveColumn) = System.Convert.DBNull
        End Sub

        Public Function Iscurrrate_curr_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InsuranceInvoice.currrate_curr_UniIdColumn)
        End Function

        Public Sub Setcurrrate_curr_UniIdNull()
            Me(Me.tableisvBookkeeping_InsuranceInvoice.currrate_curr_UniIdColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' The currrate_Date, currrate_Rate and currrate_Amount pairs each act on one cell.
        ''' Clearing the rate leaves the date and amount in place.
        ''' </summary>
        Public Function Iscurrrate_DateNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InsuranceInvoice.currrate_DateColumn)
        End Function

        Public Sub Setcurrrate_DateNull()
            Me(Me.tableisvBookkeeping_InsuranceInvoice.currrate_DateColumn) = System.Convert.DBNull
        End Sub

        Public Function Iscurrrate_RateNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InsuranceInvoice.currrate_RateColumn)
        End Function

        Public Sub Setcurrrate_RateNull()
            Me(Me.tableisvBookkeeping_InsuranceInvoice.currrate_RateColumn) = System.Convert.DBNull
        End Sub

        Public Function Iscurrrate_AmountNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InsuranceInvoice.currrate_AmountColumn)
        End Function

        Public Sub Setcurrrate_AmountNull()
            Me(Me.tableisvBookkeeping_InsuranceInvoice.currrate_AmountColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' insco_UniId and insco_TechId are tested and cleared separately, like every other pair in
        ''' this class.
        ''' </summary>
        Public Function Isinsco_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InsuranceInvoice.insco_UniIdColumn)
        End Function

        Public Sub Setinsco_UniIdNull()
            Me(Me.tableisvBookkeeping_InsuranceInvoice.insco_UniIdColumn) = System.Convert.DBNull
        End Sub

        Public Function Isinsco_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InsuranceInvoice.insco_TechIdColumn)
        End Function

        Public Sub Setinsco_TechIdNull()
            Me(Me.tableisvBookkeeping_InsuranceInvoice.insco_TechIdColumn) = System.Convert.DBNull
        End Sub

        Public Function Isinsco_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InsuranceInvoice.insco_SysActiveColumn)
        End Function

        Public Sub Setinsco_SysActiveNull()
            Me(Me.tableisvBookkeeping_InsuranceInvoice.insco_SysActiveColumn) = System.Convert.DBNull
        End Sub

        Public Function Isinsco_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InsuranceInvoice.insco_NameColumn)
        End Function

        Public Sub Setinsco_NameNull()
            Me(Me.tableisvBookkeeping_InsuranceInvoice.insco_NameColumn) = System.Convert.DBNull
        End Sub

        Public Function Isinsco_CompanyNameNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InsuranceInvoice.insco_CompanyNameColumn)
        End Function

        Public Sub Setinsco_CompanyNameNull()
            Me(Me.tableisvBookkeeping_InsuranceInvoice.insco_CompanyNameColumn) = System.Convert.DBNull
        End Sub

        Public Function Isinsco_PostCodeNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InsuranceInvoice.insco_PostCodeColumn)
        End Function

        Public Sub Setinsco_PostCodeNull()
            Me(Me.tableisvBookkeeping_InsuranceInvoice.insco_PostCodeColumn) = System.Convert.DBNull
        End Sub

        Public Function Isinsco_city_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InsuranceInvoice.insco_city_UniIdColumn)
        End Function

        Public Sub Setinsco_city_UniIdNull()
            Me(Me.tableisvBookkeeping_InsuranceInvoice.insco_city_UniIdColumn) = System.Convert.DBNull
        End Sub

        Public Function Isinsco_AddressNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InsuranceInvoice.insco_AddressColumn)
        End Function

        Public Sub Setinsco_AddressNull()
            Me(Me.tableisvBookkeeping_InsuranceInvoice.insco_AddressColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' The insco_ contact columns (Email, Fax, Telephone) get one pair each. An empty string
        ''' stored in any of them is not reported as null.
        ''' </summary>
        Public Function Isinsco_EmailNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InsuranceInvoice.insco_EmailColumn)
        End Function

        Public Sub Setinsco_EmailNull()
            Me(Me.tableisvBookkeeping_InsuranceInvoice.insco_EmailColumn) = System.Convert.DBNull
        End Sub

        Public Function Isinsco_FaxNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InsuranceInvoice.insco_FaxColumn)
        End Function

        Public Sub Setinsco_FaxNull()
            Me(Me.tableisvBookkeeping_InsuranceInvoice.insco_FaxColumn) = System.Convert.DBNull
        End Sub

        Public Function Isinsco_TelephoneNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InsuranceInvoice.insco_TelephoneColumn)
        End Function

        Public Sub Setinsco_TelephoneNull()
            Me(Me.tableisvBookkeeping_InsuranceInvoice.insco_TelephoneColumn) = System.Convert.DBNull
        End Sub

        Public Function Isinsco_ActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InsuranceInvoice.insco_ActiveColumn)
        End Function

        Public Sub Setinsco_ActiveNull()
            Me(Me.tableisvBookkeeping_InsuranceInvoice.insco_ActiveColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Flag columns such as insco_InvoiceEnabled and insco_InvoiceStorno have three observable
        ''' states through these members: True, False and DBNull. Only the last makes the test
        ''' return True.
        ''' </summary>
        Public Function Isinsco_InvoiceEnabledNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InsuranceInvoice.insco_InvoiceEnabledColumn)
        End Function

        Public Sub Setinsco_InvoiceEnabledNull()
            Me(Me.tableisvBookkeeping_InsuranceInvoice.insco_InvoiceEnabledColumn) = System.Convert.DBNull
        End Sub

        Public Function Isinsco_InvoiceStornoNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InsuranceInvoice.insco_InvoiceStornoColumn)
        End Function

        Public Sub Setinsco_InvoiceStornoNull()
            Me(Me.tableisvBookkeeping_InsuranceInvoice.insco_InvoiceStornoColumn) = System.Convert.DBNull
        End Sub

        Public Function Isinsco_CenterCodeNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InsuranceInvoice.insco_CenterCodeColumn)
        End Function

        Public Sub Setinsco_CenterCodeNull()
            Me(Me.tableisvBookkeeping_InsuranceInvoice.insco_CenterCodeColumn) = System.Convert.DBNull
        End Sub

        Public Function Isinsco_TAXNumberNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InsuranceInvoice.insco_TAXNumberColumn)
        End Function

        Public Sub Setinsco_TAXNumberNull()
            Me(Me.tableisvBookkeeping_InsuranceInvoice.insco_TAXNumberColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' The insinvdet_ block starts here. Unlike most columns above, several of these columns
        ''' also have typed properties earlier in this class, and those getters throw on the DBNull
        ''' these setters store.
        ''' </summary>
        Public Function Isinsinvdet_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InsuranceInvoice.insinvdet_UniIdColumn)
        End Function

        Public Sub Setinsinvdet_UniIdNull()
            Me(Me.tableisvBookkeeping_InsuranceInvoice.insinvdet_UniIdColumn) = System.Convert.DBNull
        End Sub

        Public Function Isinsinvdet_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InsuranceInvoice.insinvdet_TechIdColumn)
        End Function

        Public Sub Setinsinvdet_TechIdNull()
            Me(Me.tableisvBookkeeping_InsuranceInvoice.insinvdet_TechIdColumn) = System.Convert.DBNull
        End Sub

        Public Function Isinsinvdet_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InsuranceInvoice.insinvdet_SysActiveColumn)
        End Function

        Public Sub Setinsinvdet_SysActiveNull()
            Me(Me.tableisvBookkeeping_InsuranceInvoice.insinvdet_SysActiveColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Worked sequence: after Setinsinvdet_insinv_UniIdNull this returns True, and reading
        ''' insinvdet_insinv_UniId throws StrongTypingException. Assigning 7 through the property
        ''' then makes this return False and the getter return 7.
        ''' </summary>
        Public Function Isinsinvdet_insinv_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InsuranceInvoice.insinvdet_insinv_UniIdColumn)
        End Function

        Public Sub Setinsinvdet_insinv_UniIdNull()
            Me(Me.tableisvBookkeeping_InsuranceInvoice.insinvdet_insinv_UniIdColumn) = System.Convert.DBNull
        End Sub

        Public Function Isinsinvdet_InsNumberNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InsuranceInvoice.insinvdet_InsNumberColumn)
        End Function

        Public Sub Setinsinvdet_InsNumberNull()
            Me(Me.tableisvBookkeeping_InsuranceInvoice.insinvdet_InsNumberColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Test this before reading insinvdet_Price. When it returns False, the Decimal getter
        ''' succeeds; when it returns True, the getter throws.
        ''' </summary>
        Public Function Isinsinvdet_PriceNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InsuranceInvoice.insinvdet_PriceColumn)
        End Function

        Public Sub Setinsinvdet_PriceNull()
            Me(Me.tableisvBookkeeping_InsuranceInvoice.insinvdet_PriceColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Same guard for the Integer property insinvdet_Amount. A stored 0 gives False here and
        ''' reads back as 0.
        ''' </summary>
        Public Function Isinsinvdet_AmountNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InsuranceInvoice.insinvdet_AmountColumn)
        End Function

        Public Sub Setinsinvdet_AmountNull()
            Me(Me.tableisvBookkeeping_InsuranceInvoice.insinvdet_AmountColumn) = System.Convert.DBNull
        End Sub

        Public Function Isinsinvdet_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InsuranceInvoice.insinvdet_NameColumn)
        End Function

        Public Sub Setinsinvdet_NameNull()
            Me(Me.tableisvBookkeeping_InsuranceInvoice.insinvdet_NameColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guards the insinvdet_SumPrice getter in the same way. It reports only this column's
        ''' state, not whether insinvdet_Price or insinvdet_Amount are empty.
        ''' </summary>
        Public Function Isinsinvdet_SumPriceNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_InsuranceInvoice.insinvdet_SumPriceColumn)
        End Function

    End Class

End Class
