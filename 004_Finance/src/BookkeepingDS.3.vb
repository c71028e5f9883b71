Option Strict Off
Option Explicit On

Partial Public Class BookkeepingDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class istInvoiceRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed access to the columns of one invoice row: each property gets its column object
        ''' from tableistInvoice, reads the boxed value through the DataRow indexer, converts it to
        ''' the property's type with CType, and writes back through the same indexer. A DBNull value
        ''' cannot be converted, so every getter turns the resulting InvalidCastException into a
        ''' StrongTypingException rather than returning a default. The Is…Null functions and
        ''' Set…Null methods complete that design. Callers test a column before reading it, and
        ''' store DBNull through a Set…Null method because the typed setters only take real values.
        ''' </summary>
        Public Property inv_City() As String
            Get
                ' When the column holds DBNull, CType from DBNull to String throws
                ' InvalidCastException. The catch turns that into a StrongTypingException and
                ' keeps the cast error as the inner exception. So this getter never returns
                ' Nothing for a null city. Callers that must tolerate an empty city have to call
                ' Isinv_CityNull first instead of comparing the result with Nothing.
                Try 
                    ' Only the cast is guarded. Errors from the DataRow indexer itself, such as
                    ' reading a deleted row, pass through unchanged and do not become
                    ' StrongTypingException.
                    Return CType(Me(Me.tableistInvoice.inv_CityColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The message text is the same in every getter of this row, so it does not
                    ' name the column. The failing property appears only in the stack trace, and
                    ' the original cast error stays reachable through InnerException.
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing through the DataRow indexer checks the value against the column's type
                ' and constraints and raises the table's column change events. A row that was
                ' Unchanged becomes Modified and is picked up by the next update.
                Me(Me.tableistInvoice.inv_CityColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads like inv_City: an address holding DBNull throws rather than reading as an empty
        ''' string, so display code that wants a blank line must test Isinv_AddressNull first.
        ''' </summary>
        Public Property inv_Address() As String
            Get
                Try 
                    Return CType(Me(Me.tableistInvoice.inv_AddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' The string is stored as given, with no trimming. A MaxLength on the column, if
                ' one is defined, is checked by the indexer during this assignment, and an
                ' over-long value raises an exception there.
                Me(Me.tableistInvoice.inv_AddressColumn) = value
            End Set
        End Property
        
        Public Property inv_MakeOutDate() As Date
            Get
                Try 
                    ' Date is a value type, so there is no empty Date to hand back. A null
                    ' make-out date shows up only as the exception below. Check
                    ' Isinv_MakeOutDateNull before reading, and clear the field with
                    ' Setinv_MakeOutDateNull, because this setter cannot store a null.
                    Return CType(Me(Me.tableistInvoice.inv_MakeOutDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' Because the property type is Date, assigning Nothing from VB stores the default
                ' Date value (midnight on the first day of year 1), not DBNull. A later
                ' Isinv_MakeOutDateNull therefore returns False.
                Me(Me.tableistInvoice.inv_MakeOutDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The fulfilment, deadline and payment dates are independent columns. None of these
        ''' setters compares one date with another, so a deadline earlier than the make-out date is
        ''' stored without complaint.
        ''' </summary>
        Public Property inv_FulFilmentDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableistInvoice.inv_FulFilmentDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInvoice.inv_FulFilmentDateColumn) = value
            End Set
        End Property
        
        Public Property inv_DeadlineDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableistInvoice.inv_DeadlineDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInvoice.inv_DeadlineDateColumn) = value
            End Set
        End Property
        
        Public Property inv_PaymentDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableistInvoice.inv_PaymentDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInvoice.inv_PaymentDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' inv_TripDateFrom and inv_TripDateTo are not checked against each other, so a From day
        ''' later than the To day is accepted. For example, From on the 10th and To on the 8th give
        ''' To minus From as minus two days, and code that computes a trip length has to allow for
        ''' that.
        ''' </summary>
        Public Property inv_TripDateFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableistInvoice.inv_TripDateFromColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInvoice.inv_TripDateFromColumn) = value
            End Set
        End Property
        
        Public Property inv_TripDateTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableistInvoice.inv_TripDateToColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInvoice.inv_TripDateToColumn) = value
            End Set
        End Property
        
        Public Property inv_Price() As Decimal
            Get
                Try 
                    ' A null price is not read as 0; it throws. Code that totals invoices has to
                    ' skip or default null rows itself. For example, prices of 100, 250 and one
                    ' null field give 350 only if the null row is detected with Isinv_PriceNull
                    ' and left out. Reading it directly stops the whole sum with a
                    ' StrongTypingException.
                    Return CType(Me(Me.tableistInvoice.inv_PriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' The decimal is stored exactly as given. No rounding, sign check or range check
                ' is done at this level.
                Me(Me.tableistInvoice.inv_PriceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' inv_PriceHUF is its own column and is not computed here from inv_Price or either rate.
        ''' Changing inv_Price from 100 to 120 leaves inv_PriceHUF at whatever it held before, so
        ''' code that changes one amount must write the other itself.
        ''' </summary>
        Public Property inv_PriceHUF() As Decimal
            Get
                Try 
                    ' The null rule of inv_Price applies here too. A sum over inv_PriceHUF needs
                    ' the same Isinv_PriceHUFNull test per row, or one null row stops the whole
                    ' total with a StrongTypingException.
                    Return CType(Me(Me.tableistInvoice.inv_PriceHUFColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInvoice.inv_PriceHUFColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Both rate properties store plain decimals with no check, so a rate of 0 or a negative
        ''' rate is accepted. Any code that divides by one of them has to test for zero first,
        ''' because a Decimal division by zero throws DivideByZeroException.
        ''' </summary>
        Public Property inv_CurrRateFulFill() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableistInvoice.inv_CurrRateFulFillColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInvoice.inv_CurrRateFulFillColumn) = value
            End Set
        End Property
        
        Public Property inv_CurrRatePayment() As Decimal
            Get
                Try 
                    ' A null payment rate throws even when inv_CurrRateFulFill holds a value,
                    ' because the two rates are read independently. A caller that falls back from
                    ' one rate to the other must test Isinv_CurrRatePaymentNull itself.
                    Return CType(Me(Me.tableistInvoice.inv_CurrRatePaymentColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInvoice.inv_CurrRatePaymentColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The header and footer comments behave like the other strings. An empty string is a
        ''' stored value, and Isinv_CommentHeaderNull reports False for it; only DBNull makes the
        ''' getter throw.
        ''' </summary>
        Public Property inv_CommentHeader() As String
            Get
                Try 
                    Return CType(Me(Me.tableistInvoice.inv_CommentHeaderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInvoice.inv_CommentHeaderColumn) = value
            End Set
        End Property
        
        Public Property inv_CommentFooter() As String
            Get
                Try 
                    Return CType(Me(Me.tableistInvoice.inv_CommentFooterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInvoice.inv_CommentFooterColumn) = value
            End Set
        End Property
        
        Public Property inv_Printed() As Boolean
            Get
                Try 
                    ' For Boolean flags a null value is neither True nor False; reading it throws.
                    ' "Not printed" and "unknown" can only be told apart with Isinv_PrintedNull.
                    Return CType(Me(Me.tableistInvoice.inv_PrintedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' Setting the printed flag does not change inv_PrintCount, and changing the count
                ' does not set this flag. Both must be written by the caller if they are meant to
                ' agree.
                Me(Me.tableistInvoice.inv_PrintedColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A null count throws instead of reading as 0. Code that increments it has to check
        ''' Isinv_PrintCountNull or give it a starting value first, or the first increment fails.
        ''' </summary>
        Public Property inv_PrintCount() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistInvoice.inv_PrintCountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' Any Integer is accepted, negative values included. The increment
                ' row.inv_PrintCount += 1 is a getter call followed by this setter: a count of 2
                ' is read, 3 is written, and an Unchanged row becomes Modified.
                Me(Me.tableistInvoice.inv_PrintCountColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' inv_Package, inv_Generated, inv_Premium and the other Boolean flags work like
        ''' inv_Printed. A null flag throws on read, and it cannot be stored through the setter,
        ''' which only takes True or False.
        ''' </summary>
        Public Property inv_Package() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistInvoice.inv_PackageColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInvoice.inv_PackageColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' inv_StornoDate is a separate column from inv_inv_UniId_Storno. Setting one leaves the
        ''' other as it was, and neither setter checks that the other is filled.
        ''' </summary>
        Public Property inv_StornoDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableistInvoice.inv_StornoDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInvoice.inv_StornoDateColumn) = value
            End Set
        End Property
        
        Public Property inv_Delivered() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistInvoice.inv_DeliveredColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInvoice.inv_DeliveredColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The delivered flag and the delivered date are separate columns. Nothing in this class
        ''' keeps them in step: setting inv_Delivered neither fills nor clears inv_DeliveredDate, so
        ''' code that changes one must update the other itself.
        ''' </summary>
        Public Property inv_DeliveredDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableistInvoice.inv_DeliveredDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInvoice.inv_DeliveredDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' inv_ContractPrice is stored independently of inv_Price and inv_PriceHUF. This class
        ''' neither detects nor reconciles a difference between them.
        ''' </summary>
        Public Property inv_ContractPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableistInvoice.inv_ContractPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInvoice.inv_ContractPriceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The position number is text, so leading zeros survive a round trip ("007" stays "007").
        ''' Ordering rows by this column compares strings, which places "10" before "9".
        ''' </summary>
        Public Property inv_PositionNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableistInvoice.inv_PositionNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInvoice.inv_PositionNumberColumn) = value
            End Set
        End Property
        
        Public Property inv_Generated() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistInvoice.inv_GeneratedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInvoice.inv_GeneratedColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Within this class, inv_ReportFile and inv_Report are unrelated: either can be set or
        ''' null without the other, and nothing here opens the file named by the string.
        ''' </summary>
        Public Property inv_ReportFile() As String
            Get
                Try 
                    Return CType(Me(Me.tableistInvoice.inv_ReportFileColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInvoice.inv_ReportFileColumn) = value
            End Set
        End Property
        
        Public Property inv_Premium() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistInvoice.inv_PremiumColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInvoice.inv_PremiumColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The id is stored as a plain Integer, and this setter does not check whether it matches a
        ''' row elsewhere. A stored 0 is a real value, distinct from null.
        ''' </summary>
        Public Property inv_lang_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistInvoice.inv_lang_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInvoice.inv_lang_UniIdColumn) = value
            End Set
        End Property
        
        Public Property inv_client_UniId_Agent() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistInvoice.inv_client_UniId_AgentColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInvoice.inv_client_UniId_AgentColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' As with inv_Delivered and inv_DeliveredDate, inv_VATClosed and inv_VATDate are written
        ''' separately. Setting the flag to True does not fill the date, and clearing the date does
        ''' not reset the flag.
        ''' </summary>
        Public Property inv_VATClosed() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistInvoice.inv_VATClosedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInvoice.inv_VATClosedColumn) = value
            End Set
        End Property
        
        Public Property inv_VATDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableistInvoice.inv_VATDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInvoice.inv_VATDateColumn) = value
            End Set
        End Property
        
        Public Property inv_ReservationNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableistInvoice.inv_ReservationNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInvoice.inv_ReservationNumberColumn) = value
            End Set
        End Property
        
        Public Property inv_PremiumInvoiceReceived() As Boolean
            Get
                Try 
                    ' This flag is read on its own column. A null here throws even when
                    ' inv_Premium is True, since the two flags are not linked in this class.
                    Return CType(Me(Me.tableistInvoice.inv_PremiumInvoiceReceivedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInvoice.inv_PremiumInvoiceReceivedColumn) = value
            End Set
        End Property
        
        Public Property inv_Report() As Byte()
            Get
                Try 
                    ' A null report throws here rather than returning Nothing or an empty array. A
                    ' stored empty array is not DBNull, so it reads back normally and
                    ' Isinv_ReportNull-style checks would not treat it as missing.
                    Return CType(Me(Me.tableistInvoice.inv_ReportColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistInvoice.inv_ReportColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' inv_ts follows the same Byte() pattern as inv_Report: a null value throws on read rather
        ''' than yielding Nothing.
        ''' </summary>
        Public Property inv_ts() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableistInvoice.inv_tsColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' Any byte array is accepted, and its length is not checked here.
                Me(Me.tableistInvoice.inv_tsColumn) = value
            End Set
        End Property
        
        Public Function Isinv_invtype_UniIdNull() As Boolean
            ' This tests the value the row currently exposes. A field cleared with the matching
            ' Set method reads as null at once, before AcceptChanges is called.
            Return Me.IsNull(Me.tableistInvoice.inv_invtype_UniIdColumn)
        End Function
        
        Public Sub Setinv_invtype_UniIdNull()
            ' Convert.DBNull is the same value as DBNull.Value. If the column does not allow
            ' nulls, this assignment throws NoNullAllowedException.
            Me(Me.tableistInvoice.inv_invtype_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Each Is…Null function calls DataRow.IsNull with the column object and returns a plain
        ''' Boolean instead of throwing for DBNull. That makes it the guard to call before the
        ''' matching typed getter.
        ''' </summary>
        Public Function Isinv_paymode_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistInvoice.inv_paymode_UniIdColumn)
        End Function
        
        ''' <summary>
        ''' Clearing a field counts as an edit in the same way as a value assignment. The write goes
        ''' through the row indexer, so an Unchanged row becomes Modified and the same column change
        ''' events fire.
        ''' </summary>
        Public Sub Setinv_paymode_UniIdNull()
            Me(Me.tableistInvoice.inv_paymode_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' For id columns, a stored 0 and a null are different states. Only this function tells
        ''' them apart, because no value returned by a typed getter stands for null.
        ''' </summary>
        Public Function Isinv_curr_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistInvoice.inv_curr_UniIdColumn)
        End Function
        
        Public Sub Setinv_curr_UniIdNull()
            Me(Me.tableistInvoice.inv_curr_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_office_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistInvoice.inv_office_UniIdColumn)
        End Function
        
        Public Sub Setinv_office_UniIdNull()
            Me(Me.tableistInvoice.inv_office_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_center_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistInvoice.inv_center_UniIdColumn)
        End Function
        
        Public Sub Setinv_center_UniIdNull()
            Me(Me.tableistInvoice.inv_center_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_user_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistInvoice.inv_user_UniIdColumn)
        End Function
        
        Public Sub Setinv_user_UniIdNull()
            Me(Me.tableistInvoice.inv_user_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Each Set…Null clears exactly one column. For example, inv_client_UniId_Agent keeps its
        ''' value after Setinv_client_UniIdNull, so code that detaches a row from both references
        ''' must clear both.
        ''' </summary>
        Public Function Isinv_client_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistInvoice.inv_client_UniIdColumn)
        End Function
        
        Public Sub Setinv_client_UniIdNull()
            Me(Me.tableistInvoice.inv_client_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_res_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistInvoice.inv_res_TechIdColumn)
        End Function
        
        Public Sub Setinv_res_TechIdNull()
            Me(Me.tableistInvoice.inv_res_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The Storno, Correction and Advance references are each tested and cleared on their own.
        ''' Clearing one of these three does not touch the other two.
        ''' </summary>
        Public Function Isinv_inv_UniId_StornoNull() As Boolean
            Return Me.IsNull(Me.tableistInvoice.inv_inv_UniId_StornoColumn)
        End Function
        
        Public Sub Setinv_inv_UniId_StornoNull()
            Me(Me.tableistInvoice.inv_inv_UniId_StornoColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_inv_UniId_CorrectionNull() As Boolean
            Return Me.IsNull(Me.tableistInvoice.inv_inv_UniId_CorrectionColumn)
        End Function
        
        Public Sub Setinv_inv_UniId_CorrectionNull()
            Me(Me.tableistInvoice.inv_inv_UniId_CorrectionColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_inv_UniId_AdvanceNull() As Boolean
            Return Me.IsNull(Me.tableistInvoice.inv_inv_UniId_AdvanceColumn)
        End Function
        
        Public Sub Setinv_inv_UniId_AdvanceNull()
            Me(Me.tableistInvoice.inv_inv_UniId_AdvanceColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_country_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistInvoice.inv_country_UniIdColumn)
        End Function
        
        Public Sub Setinv_country_UniIdNull()
            Me(Me.tableistInvoice.inv_country_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_NumberNull() As Boolean
            Return Me.IsNull(Me.tableistInvoice.inv_NumberColumn)
        End Function
        
        Public Sub Setinv_NumberNull()
            Me(Me.tableistInvoice.inv_NumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_NameNull() As Boolean
            Return Me.IsNull(Me.tableistInvoice.inv_NameColumn)
        End Function
        
        Public Sub Setinv_NameNull()
            Me(Me.tableistInvoice.inv_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The name, post code, city and address are cleared one at a time. A caller blanking the
        ''' whole address block has to call each of the four Set…Null methods.
        ''' </summary>
        Public Function Isinv_PostCodeNull() As Boolean
            Return Me.IsNull(Me.tableistInvoice.inv_PostCodeColumn)
        End Function
        
        Public Sub Setinv_PostCodeNull()
            Me(Me.tableistInvoice.inv_PostCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_CityNull() As Boolean
            Return Me.IsNull(Me.tableistInvoice.inv_CityColumn)
        End Function
        
        ''' <summary>
        ''' Worked case: after Setinv_CityNull, Isinv_CityNull returns True and reading inv_City
        ''' throws StrongTypingException. Assigning any string to inv_City afterwards makes
        ''' Isinv_CityNull return False again.
        ''' </summary>
        Public Sub Setinv_CityNull()
            Me(Me.tableistInvoice.inv_CityColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_AddressNull() As Boolean
            Return Me.IsNull(Me.tableistInvoice.inv_AddressColumn)
        End Function
        
        Public Sub Setinv_AddressNull()
            Me(Me.tableistInvoice.inv_AddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Typical guarded read: If Not row.Isinv_MakeOutDateNull() Then d = row.inv_MakeOutDate.
        ''' Reading a null date without this test throws instead of giving a default Date.
        ''' </summary>
        Public Function Isinv_MakeOutDateNull() As Boolean
            Return Me.IsNull(Me.tableistInvoice.inv_MakeOutDateColumn)
        End Function
        
        ''' <summary>
        ''' After this call, inv_MakeOutDate cannot be read until a value is assigned again. This is
        ''' the only path here to a null date, since the property setter stores a Date even when
        ''' given Nothing.
        ''' </summary>
        Public Sub Setinv_MakeOutDateNull()
            Me(Me.tableistInvoice.inv_MakeOutDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_FulFilmentDateNull() As Boolean
            Return Me.IsNull(Me.tableistInvoice.inv_FulFilmentDateColumn)
        End Function
        
        Public Sub Setinv_FulFilmentDateNull()
            Me(Me.tableistInvoice.inv_FulFilmentDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_DeadlineDateNull() As Boolean
            Return Me.IsNull(Me.tableistInvoice.inv_DeadlineDateColumn)
        End Function
        
        Public Sub Setinv_DeadlineDateNull()
            Me(Me.tableistInvoice.inv_DeadlineDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A null payment date is not replaced by a default. Date arithmetic such as
        ''' inv_PaymentDate minus inv_DeadlineDate therefore needs both Is…Null checks first, or the
        ''' first null read throws.
        ''' </summary>
        Public Function Isinv_PaymentDateNull() As Boolean
            Return Me.IsNull(Me.tableistInvoice.inv_PaymentDateColumn)
        End Function
        
        Public Sub Setinv_PaymentDateNull()
            Me(Me.tableistInvoice.inv_PaymentDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_TripDateFromNull() As Boolean
            Return Me.IsNull(Me.tableistInvoice.inv_TripDateFromColumn)
        End Function
        
        Public Sub Setinv_TripDateFromNull()
            Me(Me.tableistInvoice.inv_TripDateFromColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_TripDateToNull() As Boolean
            Return Me.IsNull(Me.tableistInvoice.inv_TripDateToColumn)
        End Function
        
        Public Sub Setinv_TripDateToNull()
            Me(Me.tableistInvoice.inv_TripDateToColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_PriceNull() As Boolean
            Return Me.IsNull(Me.tableistInvoice.inv_PriceColumn)
        End Function
        
        ''' <summary>
        ''' This is the only way to record "no price". Assigning 0 through inv_Price stores a real
        ''' zero, and Isinv_PriceNull then reports the field as not null.
        ''' </summary>
        Public Sub Setinv_PriceNull()
            Me(Me.tableistInvoice.inv_PriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The price and inv_PriceHUF are nulled separately. After Setinv_PriceNull, this function
        ''' can still return False and inv_PriceHUF can still be read.
        ''' </summary>
        Public Function Isinv_PriceHUFNull() As Boolean
            Return Me.IsNull(Me.tableistInvoice.inv_PriceHUFColumn)
        End Function
        
        Public Sub Setinv_PriceHUFNull()
            Me(Me.tableistInvoice.inv_PriceHUFColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A null rate and a rate of 0 differ. Setinv_CurrRateFulFillNull makes this function
        ''' return True, while assigning 0 through inv_CurrRateFulFill makes it return False.
        ''' </summary>
        Public Function Isinv_CurrRateFulFillNull() As Boolean
            Return Me.IsNull(Me.tableistInvoice.inv_CurrRateFulFillColumn)
        End Function
        
        Public Sub Setinv_CurrRateFulFillNull()
            Me(Me.tableistInvoice.inv_CurrRateFulFillColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_CurrRatePaymentNull() As Boolean
            Return Me.IsNull(Me.tableistInvoice.inv_CurrRatePaymentColumn)
        End Function
        
        Public Sub Setinv_CurrRatePaymentNull()
            Me(Me.tableistInvoice.inv_CurrRatePaymentColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' This returns False for an empty header string. It returns True only after
        ''' Setinv_CommentHeaderNull or when DBNull was loaded into the column.
        ''' </summary>
        Public Function Isinv_CommentHeaderNull() As Boolean
            Return Me.IsNull(Me.tableistInvoice.inv_CommentHeaderColumn)
        End Function
        
        Public Sub Setinv_CommentHeaderNull()
            Me(Me.tableistInvoice.inv_CommentHeaderColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isinv_CommentFooterNull() As Boolean
            Return Me.IsNull(Me.tableistInvoice.inv_CommentFooterColumn)
        End Function
        
        Public Sub Setinv_CommentFooterNull()
            Me(Me.tableistInvoice.inv_CommentFooterColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Combined read: printed = Not row.Isinv_PrintedNull() AndAlso row.inv_Printed. AndAlso
        ''' skips the getter when the first test is False, so a null flag yields False instead of an
        ''' exception.
        ''' </summary>
        Public Function Isinv_PrintedNull() As Boolean
            Return Me.IsNull(Me.tableistInvoice.inv_PrintedColumn)
        End Function
        
    End Class
    
End Class
