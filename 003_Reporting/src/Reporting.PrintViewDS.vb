Option Strict Off
Option Explicit On

Partial Public Class PrintViewDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class isvFlightsPerPartnerRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed accessor for the inv_UniId column of one row in the isvFlightsPerPartner table.
        ''' Every accessor in this class indexes the row with the column object held by
        ''' tableisvFlightsPerPartner rather than with a column name, so no name lookup runs on each
        ''' access. The DataRow indexer raises ArgumentException if it is given a column object that
        ''' belongs to a different table.
        ''' </summary>
        Public Property inv_UniId() As Integer
            Get
                ' This getter has no Try block, unlike every other getter here. A DBNull in this
                ' column escapes as a plain InvalidCastException, not a StrongTypingException, so
                ' callers that catch StrongTypingException will not see it. The getter assumes the
                ' column always holds a value.
                Return CType(Me(Me.tableisvFlightsPerPartner.inv_UniIdColumn),Integer)
            End Get
            Set
                ' The setter boxes the value and hands it to the DataRow indexer. The indexer
                ' checks it against the column's type and constraints and raises the table's
                ' ColumnChanging and ColumnChanged events. Between BeginEdit and EndEdit the value
                ' is only proposed, and CancelEdit drops it.
                Me(Me.tableisvFlightsPerPartner.inv_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The getter reads the row's default version. That is the current value normally, or the
        ''' proposed value while an edit begun with BeginEdit is still open, so a value set inside
        ''' an unfinished edit is already visible here.
        ''' </summary>
        Public Property inv_invtype_UniId() As Integer
            Get
                Try 
                    ' Under Option Strict Off, CType from Object converts rather than only
                    ' unboxing, so another numeric type or a numeric string stored here becomes an
                    ' Integer. DBNull cannot be converted and raises InvalidCastException, which
                    ' the Catch turns into StrongTypingException.
                    Return CType(Me(Me.tableisvFlightsPerPartner.inv_invtype_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    ' The message names DBNull, but any failed conversion lands here, including a
                    ' stored value of a type that cannot become Integer. The original exception is
                    ' kept as the inner exception, so that cause is still visible. Only
                    ' InvalidCastException is caught. An OverflowException from a value too large
                    ' for Integer, or the exception a deleted row raises when its current version
                    ' is read, passes through unchanged.
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' A typed setter for a value type can never store DBNull. To clear a column,
                ' assign DBNull.Value through the row indexer with the column object.
                Me(Me.tableisvFlightsPerPartner.inv_invtype_UniIdColumn) = value
            End Set
        End Property
        
        Public Property inv_paymode_UniId() As Integer
            Get
                Try 
                    ' Under Option Strict Off, a fractional number stored here is rounded to the
                    ' nearest Integer, with halves going to the even neighbour. A stored 2.5 reads
                    ' as 2 and 3.5 reads as 4, with no exception and no sign that rounding took
                    ' place.
                    Return CType(Me(Me.tableisvFlightsPerPartner.inv_paymode_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' Outside an explicit edit, the assignment takes effect at once. A row that is
                ' Unchanged in its table becomes Modified, and its earlier value stays readable as
                ' the Original version until AcceptChanges or RejectChanges runs.
                Me(Me.tableisvFlightsPerPartner.inv_paymode_UniIdColumn) = value
            End Set
        End Property
        
        Public Property inv_curr_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightsPerPartner.inv_curr_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    ' Code that catches StrongTypingException around this read handles both a
                    ' DBNull and a stored value of the wrong type, since both arrive wrapped here.
                    ' Only the inner exception tells the two apart.
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' If the row has been deleted, the indexer raises DeletedRowInaccessibleException.
                ' This setter adds no check of its own before the assignment.
                Me(Me.tableisvFlightsPerPartner.inv_curr_UniIdColumn) = value
            End Set
        End Property
        
        Public Property inv_office_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightsPerPartner.inv_office_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' On a column marked ReadOnly this assignment throws ReadOnlyException. A column
                ' that disallows DBNull can still be filled here, because a typed Integer setter
                ' never passes DBNull.
                Me(Me.tableisvFlightsPerPartner.inv_office_UniIdColumn) = value
            End Set
        End Property
        
        Public Property inv_center_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightsPerPartner.inv_center_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    ' The message text is fixed and names neither the column nor the row. A logged
                    ' message alone therefore does not show which field failed; the stack trace
                    ' through this getter does.
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightsPerPartner.inv_center_UniIdColumn) = value
            End Set
        End Property
        
        Public Property inv_user_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightsPerPartner.inv_user_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' This setter does no lookup of the id in any other table. A check of that kind
                ' comes only from constraints that the DataSet applies when the indexer stores the
                ' value.
                Me(Me.tableisvFlightsPerPartner.inv_user_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' inv_client_UniId and inv_client_UniId_Agent are separate columns with separate
        ''' accessors. Writing one never changes the other, and both may hold the same id.
        ''' </summary>
        Public Property inv_client_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightsPerPartner.inv_client_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightsPerPartner.inv_client_UniIdColumn) = value
            End Set
        End Property
        
        Public Property inv_res_TechId() As Integer
            Get
                Try 
                    ' A numeric string stored here converts, so "17" reads as 17. Text such as
                    ' "17a" raises InvalidCastException, and the Catch below reports that as a
                    ' DBNull message.
                    Return CType(Me(Me.tableisvFlightsPerPartner.inv_res_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightsPerPartner.inv_res_TechIdColumn) = value
            End Set
        End Property
        
        Public Property inv_inv_UniId_Storno() As Integer
            Get
                Try 
                    ' These three columns throw on read when unset, so callers that only need to
                    ' know whether a value exists must call IsNull first. The getter maps no
                    ' stored number to a missing value; a stored 0 reads back as 0.
                    Return CType(Me(Me.tableisvFlightsPerPartner.inv_inv_UniId_StornoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightsPerPartner.inv_inv_UniId_StornoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' inv_inv_UniId_Storno, inv_inv_UniId_Correction and inv_inv_UniId_Advance are
        ''' independent, so a row may carry any combination of them. None of these accessors checks
        ''' that the id differs from the row's own inv_UniId.
        ''' </summary>
        Public Property inv_inv_UniId_Correction() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightsPerPartner.inv_inv_UniId_CorrectionColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightsPerPartner.inv_inv_UniId_CorrectionColumn) = value
            End Set
        End Property
        
        Public Property inv_inv_UniId_Advance() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightsPerPartner.inv_inv_UniId_AdvanceColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightsPerPartner.inv_inv_UniId_AdvanceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' inv_country_UniId is stored apart from inv_PostCode, inv_City and inv_Address. Nothing
        ''' here checks a postcode or city against the country id, or requires one to be present
        ''' when the other is.
        ''' </summary>
        Public Property inv_country_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightsPerPartner.inv_country_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightsPerPartner.inv_country_UniIdColumn) = value
            End Set
        End Property
        
        Public Property inv_Number() As String
            Get
                Try 
                    ' Strings get no empty-string fallback. DBNull throws here, while a stored
                    ' empty string reads back as empty, so the two cases stay distinct.
                    Return CType(Me(Me.tableisvFlightsPerPartner.inv_NumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' Strings are stored exactly as given, with no trimming or change of case. " 123 "
                ' and "123" therefore remain different values when rows are compared or searched.
                Me(Me.tableisvFlightsPerPartner.inv_NumberColumn) = value
            End Set
        End Property
        
        Public Property inv_Name() As String
            Get
                Try 
                    ' If the underlying value is not a String, the conversion turns it into text
                    ' instead of throwing, so a stored Integer 42 reads as "42". Only DBNull, or a
                    ' type with no string conversion, reaches the Catch.
                    Return CType(Me(Me.tableisvFlightsPerPartner.inv_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightsPerPartner.inv_NameColumn) = value
            End Set
        End Property
        
        Public Property inv_PostCode() As String
            Get
                Try 
                    ' Each address part is a separate column. A row may hold a city but no
                    ' postcode; reading the missing part throws while the others succeed.
                    Return CType(Me(Me.tableisvFlightsPerPartner.inv_PostCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightsPerPartner.inv_PostCodeColumn) = value
            End Set
        End Property
        
        Public Property inv_City() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightsPerPartner.inv_CityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightsPerPartner.inv_CityColumn) = value
            End Set
        End Property
        
        Public Property inv_Address() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightsPerPartner.inv_AddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' When the column has a MaxLength, the indexer rejects a longer string with
                ' ArgumentException, and the row keeps its previous value.
                Me(Me.tableisvFlightsPerPartner.inv_AddressColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' inv_MakeOutDate, inv_FulFilmentDate, inv_DeadlineDate and inv_PaymentDate are each read
        ''' and written on their own. Nothing here keeps them in any order, so a deadline earlier
        ''' than the make-out date is accepted without complaint.
        ''' </summary>
        Public Property inv_MakeOutDate() As Date
            Get
                Try 
                    ' If the column holds a String, the conversion parses it using the current
                    ' culture's date format. The same text can therefore read as a different day,
                    ' or fail, on machines with different regional settings.
                    Return CType(Me(Me.tableisvFlightsPerPartner.inv_MakeOutDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightsPerPartner.inv_MakeOutDateColumn) = value
            End Set
        End Property
        
        Public Property inv_FulFilmentDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightsPerPartner.inv_FulFilmentDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' This setter keeps the Date's time of day and Kind exactly as passed and
                ' truncates nothing. Code that compares whole days must allow for a time part
                ' stored with the date.
                Me(Me.tableisvFlightsPerPartner.inv_FulFilmentDateColumn) = value
            End Set
        End Property
        
        Public Property inv_DeadlineDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightsPerPartner.inv_DeadlineDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightsPerPartner.inv_DeadlineDateColumn) = value
            End Set
        End Property
        
        Public Property inv_PaymentDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightsPerPartner.inv_PaymentDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightsPerPartner.inv_PaymentDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' inv_TripDateFrom and inv_TripDateTo are separate writes. Neither accessor checks that
        ''' the start falls on or before the end, and either one may be set while the other stays
        ''' DBNull.
        ''' </summary>
        Public Property inv_TripDateFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightsPerPartner.inv_TripDateFromColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightsPerPartner.inv_TripDateFromColumn) = value
            End Set
        End Property
        
        Public Property inv_TripDateTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightsPerPartner.inv_TripDateToColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightsPerPartner.inv_TripDateToColumn) = value
            End Set
        End Property
        
        Public Property inv_Price() As Decimal
            Get
                Try 
                    ' CType also converts a Double or other numeric type stored in the column. A
                    ' value beyond Decimal's range raises OverflowException, which the Catch does
                    ' not translate.
                    Return CType(Me(Me.tableisvFlightsPerPartner.inv_PriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' The Decimal is stored with the scale it was given, so 12.5 and 12.50 keep their
                ' own forms. This setter does no rounding to any fixed number of decimal places.
                Me(Me.tableisvFlightsPerPartner.inv_PriceColumn) = value
            End Set
        End Property
        
        Public Property inv_PriceHUF() As Decimal
            Get
                Try 
                    ' inv_Price and inv_PriceHUF are stored and read independently. Nothing here
                    ' keeps one consistent with the other or with the exchange rates, so writing
                    ' one leaves the others as they were.
                    Return CType(Me(Me.tableisvFlightsPerPartner.inv_PriceHUFColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightsPerPartner.inv_PriceHUFColumn) = value
            End Set
        End Property
        
        Public Property inv_CurrRateFulFill() As Decimal
            Get
                Try 
                    ' Each exchange rate is read on its own. When this one is DBNull the getter
                    ' throws rather than falling back to inv_CurrRatePayment.
                    Return CType(Me(Me.tableisvFlightsPerPartner.inv_CurrRateFulFillColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightsPerPartner.inv_CurrRateFulFillColumn) = value
            End Set
        End Property
        
        Public Property inv_CurrRatePayment() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightsPerPartner.inv_CurrRatePaymentColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' A rate of 0 is accepted like any other Decimal. Any code that divides by a rate
                ' read from this row has to guard against it, because nothing here rejects it.
                Me(Me.tableisvFlightsPerPartner.inv_CurrRatePaymentColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' inv_CommentHeader and inv_CommentFooter are separate columns with no shared default. An
        ''' unset one throws on read even when the other holds text.
        ''' </summary>
        Public Property inv_CommentHeader() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightsPerPartner.inv_CommentHeaderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightsPerPartner.inv_CommentHeaderColumn) = value
            End Set
        End Property
        
        Public Property inv_CommentFooter() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightsPerPartner.inv_CommentFooterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightsPerPartner.inv_CommentFooterColumn) = value
            End Set
        End Property
        
        Public Property inv_Printed() As Boolean
            Get
                Try 
                    ' Boolean flags have no False fallback. An unset flag throws
                    ' StrongTypingException here instead of reading as False, so check IsNull on
                    ' the column first when the value may be absent.
                    Return CType(Me(Me.tableisvFlightsPerPartner.inv_PrintedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightsPerPartner.inv_PrintedColumn) = value
            End Set
        End Property
        
        Public Property inv_PrintCount() As Integer
            Get
                Try 
                    ' The count has no zero default for DBNull either. A row whose count was never
                    ' set throws on read, so incrementing it needs a null test or a stored
                    ' starting value first. Nothing in this row ties inv_PrintCount to
                    ' inv_Printed; each is written separately.
                    Return CType(Me(Me.tableisvFlightsPerPartner.inv_PrintCountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightsPerPartner.inv_PrintCountColumn) = value
            End Set
        End Property
        
        Public Property inv_Package() As Boolean
            Get
                Try 
                    ' A stored number converts by the Boolean rules of CType: 0 reads as False,
                    ' and any other number, such as 2 or -1, reads as True. Only DBNull or an
                    ' unconvertible type reaches the Catch.
                    Return CType(Me(Me.tableisvFlightsPerPartner.inv_PackageColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightsPerPartner.inv_PackageColumn) = value
            End Set
        End Property
        
        Public Property inv_StornoDate() As Date
            Get
                Try 
                    ' Test IsNull on this column rather than reading and catching. Exceptions are
                    ' costly when a report scans many rows, and every unset date costs two of
                    ' them, the cast failure and the StrongTypingException.
                    Return CType(Me(Me.tableisvFlightsPerPartner.inv_StornoDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightsPerPartner.inv_StornoDateColumn) = value
            End Set
        End Property
        
        Public Property inv_Delivered() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightsPerPartner.inv_DeliveredColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' inv_Delivered and inv_DeliveredDate are independent columns. Setting the flag
                ' does not set the date, and a row can hold either one without the other.
                Me(Me.tableisvFlightsPerPartner.inv_DeliveredColumn) = value
            End Set
        End Property
        
        Public Property inv_DeliveredDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightsPerPartner.inv_DeliveredDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightsPerPartner.inv_DeliveredDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' inv_ContractPrice is a Decimal column separate from inv_Price and inv_PriceHUF. No
        ''' accessor here derives one from another or compares them.
        ''' </summary>
        Public Property inv_ContractPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightsPerPartner.inv_ContractPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightsPerPartner.inv_ContractPriceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Because inv_PositionNumber is a String, ordering rows by it compares text rather than
        ''' numbers. "10" therefore sorts before "9".
        ''' </summary>
        Public Property inv_PositionNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightsPerPartner.inv_PositionNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightsPerPartner.inv_PositionNumberColumn) = value
            End Set
        End Property
        
        Public Property inv_Generated() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightsPerPartner.inv_GeneratedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightsPerPartner.inv_GeneratedColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reading this property returns only the stored text. It does not open, resolve or check
        ''' the existence of any file.
        ''' </summary>
        Public Property inv_ReportFile() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightsPerPartner.inv_ReportFileColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightsPerPartner.inv_ReportFileColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' inv_Premium and inv_PremiumInvoiceReceived are independent flags. Either may be True
        ''' while the other is False or unset, and writing one leaves the other alone.
        ''' </summary>
        Public Property inv_Premium() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightsPerPartner.inv_PremiumColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightsPerPartner.inv_PremiumColumn) = value
            End Set
        End Property
        
        Public Property inv_lang_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightsPerPartner.inv_lang_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightsPerPartner.inv_lang_UniIdColumn) = value
            End Set
        End Property
        
        Public Property inv_client_UniId_Agent() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightsPerPartner.inv_client_UniId_AgentColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightsPerPartner.inv_client_UniId_AgentColumn) = value
            End Set
        End Property
        
        Public Property inv_VATClosed() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightsPerPartner.inv_VATClosedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' inv_VATClosed and inv_VATDate are also separate writes; the row does not require
                ' a date when the flag is True.
                Me(Me.tableisvFlightsPerPartner.inv_VATClosedColumn) = value
            End Set
        End Property
        
        Public Property inv_VATDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightsPerPartner.inv_VATDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightsPerPartner.inv_VATDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' inv_ReservationNumber is text while inv_res_TechId is an Integer. These accessors do not
        ''' keep the two columns in step, so either may be set without the other.
        ''' </summary>
        Public Property inv_ReservationNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightsPerPartner.inv_ReservationNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightsPerPartner.inv_ReservationNumberColumn) = value
            End Set
        End Property
        
        Public Property inv_PremiumInvoiceReceived() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightsPerPartner.inv_PremiumInvoiceReceivedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightsPerPartner.inv_PremiumInvoiceReceivedColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
