' Typed accessors over one supplier DataRow: each property reads or writes a single column, takes
' the column object from tableistSupplier, and converts between the boxed cell value and a fixed
' VB type (Integer, String, Date, Decimal or Boolean). Each read runs CType inside a Try. A cell
' holding DBNull cannot convert to any of these types, so it surfaces as a StrongTypingException
' that keeps the original InvalidCastException as its inner exception. Each write assigns the
' typed value straight to the row indexer, so the usual ADO.NET row handling runs on every set:
' column type and constraint checks, ColumnChanging and ColumnChanged events, and a row state
' change. The properties share no state beyond the row and need no call order, but a caller
' reading a column that may be empty must first test it with the row's IsNull.
Partial Public Class SupplierDS
    Inherits Global.System.Data.DataSet

    Partial Public Class istSupplierRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' The getter returns an Integer only when the cell holds a value; a DBNull cell does not
        ''' read as 0 but throws, so callers that allow an empty supp_supp_UniId_Storno must test
        ''' IsNull on this column first.
        ''' </summary>
        Public Property supp_supp_UniId_Storno() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistSupplier.supp_supp_UniId_StornoColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    ' Only InvalidCastException is caught and rewrapped. The message text is
                    ' fixed, and the original exception travels as InnerException for diagnosis.
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                ' Assigning through the row indexer raises ColumnChanging before the value is
                ' stored and ColumnChanged after it, so handlers on the table see every write made
                ' through these setters.
                Me(Me.tableistSupplier.supp_supp_UniId_StornoColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' String getters return the stored text as is. An empty string reads back as "", while
        ''' DBNull throws, so the two cases stay distinct for callers.
        ''' </summary>
        Public Property supp_Number() As String
            Get
                Try
                    ' When the cell already holds a String, CType hands back the same text, with
                    ' no trimming or formatting applied.
                    Return CType(Me(Me.tableistSupplier.supp_NumberColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                ' If the table sets a MaxLength on this column, a longer string makes the
                ' assignment fail with an exception instead of being cut short.
                Me(Me.tableistSupplier.supp_NumberColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' supp_OriginalNumber is a column separate from supp_Number. Writing one never changes the
        ''' other, so code that keeps both must set each explicitly.
        ''' </summary>
        Public Property supp_OriginalNumber() As String
            Get
                Try
                    Return CType(Me(Me.tableistSupplier.supp_OriginalNumberColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableistSupplier.supp_OriginalNumberColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' On a row just created from the table, supp_Name holds the column's DefaultValue, which
        ''' is DBNull unless the table sets one, so reading it before assignment throws.
        ''' </summary>
        Public Property supp_Name() As String
            Get
                Try
                    Return CType(Me(Me.tableistSupplier.supp_NameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableistSupplier.supp_NameColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' The getter returns the cell text without parsing it. A postcode written as "01234" into
        ''' a string column reads back as "01234", with the leading zero intact.
        ''' </summary>
        Public Property supp_PostCode() As String
            Get
                Try
                    Return CType(Me(Me.tableistSupplier.supp_PostCodeColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableistSupplier.supp_PostCodeColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Nothing here ties supp_City to supp_PostCode or supp_country_UniId, so keeping these
        ''' consistent is the caller's job.
        ''' </summary>
        Public Property supp_City() As String
            Get
                Try
                    Return CType(Me(Me.tableistSupplier.supp_CityColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableistSupplier.supp_CityColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' The setter stores the text unchanged; any normalising of whitespace or casing has to
        ''' happen before assignment.
        ''' </summary>
        Public Property supp_Address() As String
            Get
                Try
                    Return CType(Me(Me.tableistSupplier.supp_AddressColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableistSupplier.supp_AddressColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Only the Integer key is held here, with no lookup into another table. An id that matches
        ''' nothing is stored as given unless a constraint defined on the DataSet rejects it.
        ''' </summary>
        Public Property supp_country_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistSupplier.supp_country_UniIdColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableistSupplier.supp_country_UniIdColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' VB Date is System.DateTime, so the getter returns a full date and time; code comparing
        ''' supp_MakeOutDate by day should use its Date part.
        ''' </summary>
        Public Property supp_MakeOutDate() As Date
            Get
                Try
                    Return CType(Me(Me.tableistSupplier.supp_MakeOutDateColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Date)
                ' Date is a value type, so this setter cannot clear the column; storing
                ' DBNull.Value has to go through the row indexer directly.
                Me(Me.tableistSupplier.supp_MakeOutDateColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' supp_OriginalMakeOutDate is stored independently of supp_MakeOutDate; setting one leaves
        ''' the other as it was.
        ''' </summary>
        Public Property supp_OriginalMakeOutDate() As Date
            Get
                Try
                    Return CType(Me(Me.tableistSupplier.supp_OriginalMakeOutDateColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Date)
                Me(Me.tableistSupplier.supp_OriginalMakeOutDateColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Reading supp_FulFilmentDate throws StrongTypingException while the cell is empty, so
        ''' date comparisons on rows where it may be unset need an IsNull guard.
        ''' </summary>
        Public Property supp_FulFilmentDate() As Date
            Get
                Try
                    Return CType(Me(Me.tableistSupplier.supp_FulFilmentDateColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Date)
                Me(Me.tableistSupplier.supp_FulFilmentDateColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' No check relates supp_DeadlineDate to supp_MakeOutDate or supp_PaymentDate; a deadline
        ''' earlier than the make-out date is accepted as written.
        ''' </summary>
        Public Property supp_DeadlineDate() As Date
            Get
                Try
                    Return CType(Me(Me.tableistSupplier.supp_DeadlineDateColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Date)
                Me(Me.tableistSupplier.supp_DeadlineDateColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' The accessor converts no time zones; supp_PaymentDate passes the DateTime to the column
        ''' as it was given.
        ''' </summary>
        Public Property supp_PaymentDate() As Date
            Get
                Try
                    Return CType(Me(Me.tableistSupplier.supp_PaymentDateColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Date)
                Me(Me.tableistSupplier.supp_PaymentDateColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' supp_TripDateFrom and supp_TripDateTo are separate columns with no ordering check here,
        ''' so a row can hold a From later than its To without any error.
        ''' </summary>
        Public Property supp_TripDateFrom() As Date
            Get
                Try
                    Return CType(Me(Me.tableistSupplier.supp_TripDateFromColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Date)
                Me(Me.tableistSupplier.supp_TripDateFromColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Both trip dates throw when empty, so computing a trip length needs an IsNull check on
        ''' each before subtracting; a From on day 1 and a To on day 4 of the same month subtract to
        ''' a TimeSpan of 3 days.
        ''' </summary>
        Public Property supp_TripDateTo() As Date
            Get
                Try
                    Return CType(Me(Me.tableistSupplier.supp_TripDateToColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Date)
                Me(Me.tableistSupplier.supp_TripDateToColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Decimal keeps exact base-10 values, so an amount such as 1234.56 reads back as 1234.56
        ''' with no binary rounding.
        ''' </summary>
        Public Property supp_Price() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableistSupplier.supp_PriceColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableistSupplier.supp_PriceColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' supp_PriceHUF is its own column and nothing here multiplies supp_Price by a rate;
        ''' setting supp_Price to 100 leaves supp_PriceHUF at whatever it held before.
        ''' </summary>
        Public Property supp_PriceHUF() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableistSupplier.supp_PriceHUFColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableistSupplier.supp_PriceHUFColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' supp_CurrRateFulFill is only stored; no arithmetic in these accessors reads it, and a
        ''' rate of 0 is accepted as written.
        ''' </summary>
        Public Property supp_CurrRateFulFill() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableistSupplier.supp_CurrRateFulFillColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableistSupplier.supp_CurrRateFulFillColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' supp_CurrRatePayment is kept separately from supp_CurrRateFulFill; the two may differ,
        ''' and writing one never overwrites the other.
        ''' </summary>
        Public Property supp_CurrRatePayment() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableistSupplier.supp_CurrRatePaymentColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableistSupplier.supp_CurrRatePaymentColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' An empty comment is stored as "" and reads back without error, whereas a comment that
        ''' was never set is DBNull and throws on read.
        ''' </summary>
        Public Property supp_CommentHeader() As String
            Get
                Try
                    Return CType(Me(Me.tableistSupplier.supp_CommentHeaderColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableistSupplier.supp_CommentHeaderColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Only the name text is held. The accessor does not touch the file system, so the name is
        ''' not checked for existence or for valid path characters.
        ''' </summary>
        Public Property supp_OriginalInvoicePdfFileName() As String
            Get
                Try
                    Return CType(Me(Me.tableistSupplier.supp_OriginalInvoicePdfFileNameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableistSupplier.supp_OriginalInvoicePdfFileNameColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Boolean getters do not turn DBNull into False; they throw. An unset supp_Package
        ''' therefore has to be told apart from False with IsNull before reading.
        ''' </summary>
        Public Property supp_Package() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistSupplier.supp_PackageColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Boolean)
                Me(Me.tableistSupplier.supp_PackageColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' supp_StornoDate is independent of supp_supp_UniId_Storno; setting one does not fill in
        ''' or clear the other.
        ''' </summary>
        Public Property supp_StornoDate() As Date
            Get
                Try
                    Return CType(Me(Me.tableistSupplier.supp_StornoDateColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Date)
                Me(Me.tableistSupplier.supp_StornoDateColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' supp_Delivered and supp_DeliveredDate are not linked here. Setting the flag to True
        ''' leaves the date unset, and reading that date then throws.
        ''' </summary>
        Public Property supp_Delivered() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistSupplier.supp_DeliveredColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Boolean)
                Me(Me.tableistSupplier.supp_DeliveredColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Like every Date setter here, this one cannot store an empty value, so a delivery that is
        ''' undone needs DBNull written through the row indexer.
        ''' </summary>
        Public Property supp_DeliveredDate() As Date
            Get
                Try
                    Return CType(Me(Me.tableistSupplier.supp_DeliveredDateColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Date)
                Me(Me.tableistSupplier.supp_DeliveredDateColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' supp_PositionNumber is typed String, so the getter hands back the stored text, such as
        ''' "007" in a string column, without parsing it as a number.
        ''' </summary>
        Public Property supp_PositionNumber() As String
            Get
                Try
                    Return CType(Me(Me.tableistSupplier.supp_PositionNumberColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableistSupplier.supp_PositionNumberColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' The supp_Generated flag is stored as given; no other column in this row changes when it
        ''' is set.
        ''' </summary>
        Public Property supp_Generated() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistSupplier.supp_GeneratedColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Boolean)
                Me(Me.tableistSupplier.supp_GeneratedColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' supp_Premium and supp_PremiumPrice are separate columns; setting supp_Premium to False
        ''' does not zero supp_PremiumPrice.
        ''' </summary>
        Public Property supp_Premium() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistSupplier.supp_PremiumColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Boolean)
                Me(Me.tableistSupplier.supp_PremiumColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' supp_VATClosed is a plain flag; these accessors do not block writes to supp_VATPrice,
        ''' supp_VATDate or supp_VAT_UniId when it is True.
        ''' </summary>
        Public Property supp_VATClosed() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistSupplier.supp_VATClosedColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Boolean)
                Me(Me.tableistSupplier.supp_VATClosedColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' The Integer key supp_office_TechId_Cost is stored as given, and reading it while empty
        ''' throws rather than returning 0.
        ''' </summary>
        Public Property supp_office_TechId_Cost() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistSupplier.supp_office_TechId_CostColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableistSupplier.supp_office_TechId_CostColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' supp_Verified has the same three-state behaviour as the other Boolean columns: True,
        ''' False, or DBNull, and DBNull throws on read.
        ''' </summary>
        Public Property supp_Verified() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistSupplier.supp_VerifiedColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Boolean)
                Me(Me.tableistSupplier.supp_VerifiedColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' supp_pretence_UniId holds an Integer key; it is checked only by constraints the DataSet
        ''' itself defines.
        ''' </summary>
        Public Property supp_pretence_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistSupplier.supp_pretence_UniIdColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableistSupplier.supp_pretence_UniIdColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' supp_Detailed is a flag stored without side effects on any other column of the row.
        ''' </summary>
        Public Property supp_Detailed() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistSupplier.supp_DetailedColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Boolean)
                Me(Me.tableistSupplier.supp_DetailedColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Changing supp_VAT_UniId does not recalculate supp_VATPrice or supp_NetPrice; each amount
        ''' must be written explicitly.
        ''' </summary>
        Public Property supp_VAT_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistSupplier.supp_VAT_UniIdColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableistSupplier.supp_VAT_UniIdColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' supp_NetPrice and supp_VATPrice are stored separately and no total is computed by these
        ''' accessors; with 100 and 27 written, a caller adding the two getters gets 127.
        ''' </summary>
        Public Property supp_NetPrice() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableistSupplier.supp_NetPriceColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableistSupplier.supp_NetPriceColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' When supp_VATPrice is empty, any sum that reads it throws before adding, so totals over
        ''' rows that may lack VAT need IsNull checks.
        ''' </summary>
        Public Property supp_VATPrice() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableistSupplier.supp_VATPriceColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableistSupplier.supp_VATPriceColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' supp_PremiumPrice is kept as an exact Decimal and is read and written independently of
        ''' the supp_Premium flag.
        ''' </summary>
        Public Property supp_PremiumPrice() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableistSupplier.supp_PremiumPriceColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableistSupplier.supp_PremiumPriceColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' supp_confirmed_user_TechId and supp_ConfirmedDate are set independently; writing the
        ''' user id does not stamp a confirmation date.
        ''' </summary>
        Public Property supp_confirmed_user_TechId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistSupplier.supp_confirmed_user_TechIdColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableistSupplier.supp_confirmed_user_TechIdColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' supp_ConfirmedDate is a full DateTime, and an unset value throws on read instead of
        ''' returning a default date.
        ''' </summary>
        Public Property supp_ConfirmedDate() As Date
            Get
                Try
                    Return CType(Me(Me.tableistSupplier.supp_ConfirmedDateColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Date)
                Me(Me.tableistSupplier.supp_ConfirmedDateColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' supp_VATDate is not derived from supp_FulFilmentDate or supp_PaymentDate here; it holds
        ''' only what was assigned to it.
        ''' </summary>
        Public Property supp_VATDate() As Date
            Get
                Try
                    Return CType(Me(Me.tableistSupplier.supp_VATDateColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Date)
                Me(Me.tableistSupplier.supp_VATDateColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' supp_ContractPrice is a separate Decimal; setting supp_NetPrice or supp_Price does not
        ''' change it.
        ''' </summary>
        Public Property supp_ContractPrice() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableistSupplier.supp_ContractPriceColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableistSupplier.supp_ContractPriceColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' supp_MainPassanger is kept as plain text and used as the name stands; it is not split
        ''' into parts or validated.
        ''' </summary>
        Public Property supp_MainPassanger() As String
            Get
                Try
                    Return CType(Me(Me.tableistSupplier.supp_MainPassangerColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableistSupplier.supp_MainPassangerColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' The customer name and address columns form a group separate from supp_Name and
        ''' supp_Address; writing one group never copies into the other.
        ''' </summary>
        Public Property supp_CustomerName() As String
            Get
                Try
                    Return CType(Me(Me.tableistSupplier.supp_CustomerNameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableistSupplier.supp_CustomerNameColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' supp_CustomerPostCode behaves like supp_PostCode: the text is returned unparsed, and
        ''' DBNull throws.
        ''' </summary>
        Public Property supp_CustomerPostCode() As String
            Get
                Try
                    Return CType(Me(Me.tableistSupplier.supp_CustomerPostCodeColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableistSupplier.supp_CustomerPostCodeColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' supp_CustomerCity is stored as given, with no link checked against
        ''' supp_CustomerPostCode.
        ''' </summary>
        Public Property supp_CustomerCity() As String
            Get
                Try
                    Return CType(Me(Me.tableistSupplier.supp_CustomerCityColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableistSupplier.supp_CustomerCityColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' supp_CustomerAddress reads back exactly as written; an unset value throws
        ''' StrongTypingException.
        ''' </summary>
        Public Property supp_CustomerAddress() As String
            Get
                Try
                    Return CType(Me(Me.tableistSupplier.supp_CustomerAddressColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableistSupplier.supp_CustomerAddressColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' supp_CustomerCountry_UniId is a column apart from supp_country_UniId; the two keys may
        ''' differ, and neither is filled from the other.
        ''' </summary>
        Public Property supp_CustomerCountry_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistSupplier.supp_CustomerCountry_UniIdColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableistSupplier.supp_CustomerCountry_UniIdColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' supp_Penalty is a flag like the other Boolean columns: DBNull throws on read, and
        ''' setting it changes no other column in the row.
        ''' </summary>
        Public Property supp_Penalty() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistSupplier.supp_PenaltyColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Boolean)
                Me(Me.tableistSupplier.supp_PenaltyColumn) = Value
            End Set
        End Property

    End Class

End Class
