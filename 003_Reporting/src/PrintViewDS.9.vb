Partial Public Class PrintViewDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class isvSupplierRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Each property reads or writes one column of the owning table. A getter converts the
        ''' stored object to the property type. An empty (DBNull) column cannot be converted, so
        ''' reading it throws instead of returning a default value. When a column may be empty,
        ''' check it with IsNull before reading.
        ''' </summary>
        Public Property supp_DeadlineDate() As Date
            Get
                ' The indexer gets the column object, not its name, so no name lookup runs on each
                ' read. It returns the row's default version: the proposed value while BeginEdit
                ' is open, otherwise the current one.
                Try 
                    ' CType on a DBNull value raises InvalidCastException. The Catch below turns
                    ' it into the typed-data error.
                    Return CType(Me(Me.tableisvSupplier.supp_DeadlineDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    ' The original cast failure is kept as the inner exception, so the trace still
                    ' points at the conversion. Every getter in this row follows this pattern
                    ' except paymode_UniId and curr_UniId.
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' The value is a Date structure, so this setter can never store an empty value. To
                ' clear the column, write DBNull.Value through the row indexer directly. The same
                ' holds for every value-typed setter in this row.
                Me(Me.tableisvSupplier.supp_DeadlineDateColumn) = value
            End Set
        End Property
        
        Public Property supp_PaymentDate() As Date
            Get
                Try 
                    ' A stored date comes back unchanged. Only an empty column, or a value that
                    ' cannot convert to Date, reaches the Catch.
                    Return CType(Me(Me.tableisvSupplier.supp_PaymentDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' The write goes through the DataRow indexer, which raises the table's
                ' ColumnChanging and ColumnChanged events. For a row already in the table and
                ' unchanged, it also moves RowState to Modified.
                Me(Me.tableisvSupplier.supp_PaymentDateColumn) = value
            End Set
        End Property
        
        Public Property supp_TripDateFrom() As Date
            Get
                Try 
                    ' A row whose supp_TripDateFrom is empty throws here even when supp_TripDateTo
                    ' holds a value. Each getter reads its own column, and nothing in this class
                    ' relates the two.
                    Return CType(Me(Me.tableisvSupplier.supp_TripDateFromColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' Nothing here compares the new value with supp_TripDateTo. A From value later
                ' than the To value is stored unless a constraint or event handler on the table
                ' rejects it.
                Me(Me.tableisvSupplier.supp_TripDateFromColumn) = value
            End Set
        End Property
        
        Public Property supp_TripDateTo() As Date
            Get
                Try 
                    ' Like its pair above, this getter throws on DBNull. Code that shows the two
                    ' dates together must test both columns with IsNull before reading either.
                    Return CType(Me(Me.tableisvSupplier.supp_TripDateToColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' While the row is in an edit opened with BeginEdit, this write stays a proposed
                ' value until EndEdit, and CancelEdit discards it.
                Me(Me.tableisvSupplier.supp_TripDateToColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reading an empty price throws instead of returning 0, so a zero price and a missing
        ''' price stay distinct. Code that totals prices over many rows must test each column for
        ''' DBNull first, or one empty row stops the whole loop.
        ''' </summary>
        Public Property supp_Price() As Decimal
            Get
                Try 
                    ' A stored Decimal of 1250.50 reads back as 1250.50 with nothing applied to
                    ' it. An empty column goes to the Catch instead of giving 0.
                    Return CType(Me(Me.tableisvSupplier.supp_PriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' The setter takes a Decimal, so any conversion from another numeric type happens
                ' before the value reaches the row, not inside this setter.
                Me(Me.tableisvSupplier.supp_PriceColumn) = value
            End Set
        End Property
        
        Public Property supp_PriceHUF() As Decimal
            Get
                Try 
                    ' supp_PriceHUF is read from its own column and is not computed here from
                    ' supp_Price and a rate. Each price column can be empty regardless of the
                    ' others.
                    Return CType(Me(Me.tableisvSupplier.supp_PriceHUFColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing this column leaves supp_Price untouched, and writing supp_Price leaves
                ' this one untouched. Keeping them consistent is left to the caller.
                Me(Me.tableisvSupplier.supp_PriceHUFColumn) = value
            End Set
        End Property
        
        Public Property supp_CurrRateFulFill() As Decimal
            Get
                Try 
                    ' The rate is returned exactly as stored. No fallback value is supplied when
                    ' the column is empty; the read throws instead.
                    Return CType(Me(Me.tableisvSupplier.supp_CurrRateFulFillColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' When caller code multiplies a price by this rate, both values must be present.
                ' Reading either one while it is empty throws before any arithmetic runs.
                Me(Me.tableisvSupplier.supp_CurrRateFulFillColumn) = value
            End Set
        End Property
        
        Public Property supp_CurrRatePayment() As Decimal
            Get
                Try 
                    ' This rate is kept in its own column, separate from supp_CurrRateFulFill, so
                    ' a row can hold two different rates and either may be empty.
                    Return CType(Me(Me.tableisvSupplier.supp_CurrRatePaymentColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' The setter does no range check, so a rate of 0 or below is stored as given
                ' unless the table or its event handlers reject it.
                Me(Me.tableisvSupplier.supp_CurrRatePaymentColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String columns follow the same rule. An empty column throws on read instead of returning
        ''' Nothing or an empty string.
        ''' </summary>
        Public Property supp_CommentHeader() As String
            Get
                Try 
                    ' A zero-length string is a real value and reads back without error. Only
                    ' DBNull reaches the Catch.
                    Return CType(Me(Me.tableisvSupplier.supp_CommentHeaderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' If the column defines MaxLength, the row rejects a longer string with an
                ' exception rather than cutting it short.
                Me(Me.tableisvSupplier.supp_CommentHeaderColumn) = value
            End Set
        End Property
        
        Public Property supp_OriginalInvoicePdfFileName() As String
            Get
                Try 
                    ' The stored text is returned as it is. This getter does not check that any
                    ' file exists or that the name has a particular form.
                    Return CType(Me(Me.tableisvSupplier.supp_OriginalInvoicePdfFileNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' Only the name string goes into the row; no file is read, copied or created here.
                Me(Me.tableisvSupplier.supp_OriginalInvoicePdfFileNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' An empty flag throws on read instead of reporting False. Do not treat a missing value as
        ''' False without checking for DBNull first.
        ''' </summary>
        Public Property supp_Package() As Boolean
            Get
                Try 
                    ' Each Boolean column in this row is read on its own, so supp_Package,
                    ' supp_Delivered, supp_Generated and the other flags can each be True, False
                    ' or empty independently.
                    Return CType(Me(Me.tableisvSupplier.supp_PackageColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing False stores a real False, which afterwards reads back without error,
                ' unlike a column that was never filled.
                Me(Me.tableisvSupplier.supp_PackageColumn) = value
            End Set
        End Property
        
        Public Property supp_StornoDate() As Date
            Get
                Try 
                    ' Date has no empty form, so the only sign of a missing supp_StornoDate is
                    ' DBNull in the column. IsNull detects it without throwing.
                    Return CType(Me(Me.tableisvSupplier.supp_StornoDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing Date.MinValue stores that date, not an empty value. It later reads back
                ' as Date.MinValue rather than throwing.
                Me(Me.tableisvSupplier.supp_StornoDateColumn) = value
            End Set
        End Property
        
        Public Property supp_Delivered() As Boolean
            Get
                Try 
                    ' supp_Delivered and supp_DeliveredDate are separate columns. A True flag says
                    ' nothing here about whether the date column is filled.
                    Return CType(Me(Me.tableisvSupplier.supp_DeliveredColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' Setting the flag neither fills nor clears supp_DeliveredDate. Any link between
                ' the two must be kept by callers.
                Me(Me.tableisvSupplier.supp_DeliveredColumn) = value
            End Set
        End Property
        
        Public Property supp_DeliveredDate() As Date
            Get
                Try 
                    ' Reading this date throws when the column is empty, even if supp_Delivered is
                    ' True, so guard it with IsNull on its own column.
                    Return CType(Me(Me.tableisvSupplier.supp_DeliveredDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' The change can be rolled back with RejectChanges until AcceptChanges is called
                ' on the row or its table.
                Me(Me.tableisvSupplier.supp_DeliveredDateColumn) = value
            End Set
        End Property
        
        Public Property supp_PositionNumber() As String
            Get
                Try 
                    ' supp_PositionNumber is a String, so values compare and sort as text. In a
                    ' plain string sort "10" comes before "9".
                    Return CType(Me(Me.tableisvSupplier.supp_PositionNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' Leading zeros or spaces in the assigned text are kept as given; the setter does
                ' no trimming or formatting.
                Me(Me.tableisvSupplier.supp_PositionNumberColumn) = value
            End Set
        End Property
        
        Public Property supp_Generated() As Boolean
            Get
                Try 
                    ' The flag is returned exactly as stored. This getter has no default for an
                    ' empty column.
                    Return CType(Me(Me.tableisvSupplier.supp_GeneratedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing True or False raises the same ColumnChanging and ColumnChanged events as
                ' any other column write.
                Me(Me.tableisvSupplier.supp_GeneratedColumn) = value
            End Set
        End Property
        
        Public Property supp_Premium() As Boolean
            Get
                Try 
                    ' supp_Premium and supp_PremiumPrice are read independently, so a True flag
                    ' does not mean the price column is filled.
                    Return CType(Me(Me.tableisvSupplier.supp_PremiumColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' Setting this flag leaves supp_PremiumPrice unchanged.
                Me(Me.tableisvSupplier.supp_PremiumColumn) = value
            End Set
        End Property
        
        Public Property supp_VATClosed() As Boolean
            Get
                Try 
                    ' This flag and supp_VATDate sit in different columns, and either may be empty
                    ' without the other.
                    Return CType(Me(Me.tableisvSupplier.supp_VATClosedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' Changing the flag does not check or update supp_VATDate.
                Me(Me.tableisvSupplier.supp_VATClosedColumn) = value
            End Set
        End Property
        
        Public Property supp_VATDate() As Date
            Get
                Try 
                    ' An empty supp_VATDate throws here, so callers that print it must test IsNull
                    ' on this column first.
                    Return CType(Me(Me.tableisvSupplier.supp_VATDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' The full Date value is stored, time of day included; nothing here cuts it to the
                ' date part.
                Me(Me.tableisvSupplier.supp_VATDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer ids throw on read when the column is empty, so an empty id is never reported as
        ''' 0.
        ''' </summary>
        Public Property supp_office_TechId_Cost() As Integer
            Get
                Try 
                    ' The id is returned as stored. This getter does not check that any record
                    ' with this id exists.
                    Return CType(Me(Me.tableisvSupplier.supp_office_TechId_CostColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning 0 stores the number 0. It differs from an empty column and reads back
                ' without error.
                Me(Me.tableisvSupplier.supp_office_TechId_CostColumn) = value
            End Set
        End Property
        
        Public Property supp_Verified() As Boolean
            Get
                Try 
                    ' Reading this flag never consults supp_confirmed_user_TechId or
                    ' supp_ConfirmedDate.
                    Return CType(Me(Me.tableisvSupplier.supp_VerifiedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' Setting this flag fills neither supp_ConfirmedDate nor
                ' supp_confirmed_user_TechId; each is written through its own setter.
                Me(Me.tableisvSupplier.supp_VerifiedColumn) = value
            End Set
        End Property
        
        Public Property supp_pretence_UniId() As Integer
            Get
                Try 
                    ' A zero or negative id is returned as stored; this getter applies no range
                    ' check.
                    Return CType(Me(Me.tableisvSupplier.supp_pretence_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplier.supp_pretence_UniIdColumn) = value
            End Set
        End Property
        
        Public Property supp_Detailed() As Boolean
            Get
                Try 
                    ' supp_Detailed is read on its own, and its value does not change whether any
                    ' other getter throws.
                    Return CType(Me(Me.tableisvSupplier.supp_DetailedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplier.supp_DetailedColumn) = value
            End Set
        End Property
        
        Public Property supp_VAT_UniId() As Integer
            Get
                Try 
                    ' supp_VAT_UniId holds an integer only; no rate or amount is derived from it
                    ' in this class.
                    Return CType(Me(Me.tableisvSupplier.supp_VAT_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' Changing this id does not recompute supp_NetPrice or supp_VATPrice. Those
                ' columns keep their stored values until written.
                Me(Me.tableisvSupplier.supp_VAT_UniIdColumn) = value
            End Set
        End Property
        
        Public Property supp_NetPrice() As Decimal
            Get
                Try 
                    ' Neither this getter nor supp_VATPrice computes its value from the other or
                    ' from supp_Price; each reads its own column.
                    Return CType(Me(Me.tableisvSupplier.supp_NetPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplier.supp_NetPriceColumn) = value
            End Set
        End Property
        
        Public Property supp_VATPrice() As Decimal
            Get
                Try 
                    ' For a row that stores a net price of 100.00 and a VAT amount of 20.00, this
                    ' returns 20.00 as stored. No percentage is applied here.
                    Return CType(Me(Me.tableisvSupplier.supp_VATPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing a VAT amount updates neither supp_NetPrice nor supp_Price, so those stay
                ' as stored until they are written too.
                Me(Me.tableisvSupplier.supp_VATPriceColumn) = value
            End Set
        End Property
        
        Public Property supp_PremiumPrice() As Decimal
            Get
                Try 
                    ' An empty supp_PremiumPrice throws even when supp_Premium reads False, so a
                    ' report that prints this price for every row must test IsNull first.
                    Return CType(Me(Me.tableisvSupplier.supp_PremiumPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplier.supp_PremiumPriceColumn) = value
            End Set
        End Property
        
        Public Property supp_confirmed_user_TechId() As Integer
            Get
                Try 
                    ' The value is returned as a plain Integer; nothing here looks up a record by
                    ' this id.
                    Return CType(Me(Me.tableisvSupplier.supp_confirmed_user_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' This id and supp_ConfirmedDate are written in separate steps, so a row can end
                ' up with one filled and the other empty.
                Me(Me.tableisvSupplier.supp_confirmed_user_TechIdColumn) = value
            End Set
        End Property
        
        Public Property supp_ConfirmedDate() As Date
            Get
                Try 
                    ' As with the other dates, an empty column throws, so check IsNull wherever
                    ' this column may still be empty.
                    Return CType(Me(Me.tableisvSupplier.supp_ConfirmedDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplier.supp_ConfirmedDateColumn) = value
            End Set
        End Property
        
        Public Property Szamlaszam() As String
            Get
                Try 
                    ' The text is returned exactly as stored, with no trimming or formatting, and
                    ' an empty column throws like the other text getters.
                    Return CType(Me(Me.tableisvSupplier.SzamlaszamColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplier.SzamlaszamColumn) = value
            End Set
        End Property
        
        Public Property Partner() As String
            Get
                Try 
                    ' Partner is read as text from this row's own column; the getter does not look
                    ' up any related table.
                    Return CType(Me(Me.tableisvSupplier.PartnerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplier.PartnerColumn) = value
            End Set
        End Property
        
        Public Property SzamlaKelte() As Date
            Get
                Try 
                    ' SzamlaKelte and TeljesitesDatuma are separate Date columns, and this class
                    ' has no check between them.
                    Return CType(Me(Me.tableisvSupplier.SzamlaKelteColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' The time part of the assigned Date is stored as well, so code that compares
                ' these dates by day must strip it itself.
                Me(Me.tableisvSupplier.SzamlaKelteColumn) = value
            End Set
        End Property
        
        Public Property TeljesitesDatuma() As Date
            Get
                Try 
                    ' This column throws on DBNull independently of SzamlaKelte, so each must be
                    ' tested on its own.
                    Return CType(Me(Me.tableisvSupplier.TeljesitesDatumaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplier.TeljesitesDatumaColumn) = value
            End Set
        End Property
        
        Public Property Foglalasszam() As String
            Get
                Try 
                    ' Foglalasszam is text, so a value that looks numeric still compares as a
                    ' string, not as a number.
                    Return CType(Me(Me.tableisvSupplier.FoglalasszamColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplier.FoglalasszamColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unlike the other getters, this one has no Try/Catch. An empty column raises a plain
        ''' InvalidCastException, not StrongTypingException, so a handler that catches only the
        ''' typed-data error will not catch it here.
        ''' </summary>
        Public Property paymode_UniId() As Integer
            Get
                ' No typed-data error is produced here, so callers must test IsNull on this column
                ' before reading whenever the paymode_ columns can be empty.
                Return CType(Me(Me.tableisvSupplier.paymode_UniIdColumn),Integer)
            End Get
            Set
                ' The setter matches the others; only the getter differs in how an empty column
                ' fails.
                Me(Me.tableisvSupplier.paymode_UniIdColumn) = value
            End Set
        End Property
        
        Public Property paymode_SysActive() As Boolean
            Get
                Try 
                    ' This getter is wrapped while paymode_UniId is not. On a row whose paymode_
                    ' columns are empty, the exception type therefore depends on which getter is
                    ' read first.
                    Return CType(Me(Me.tableisvSupplier.paymode_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplier.paymode_SysActiveColumn) = value
            End Set
        End Property
        
        Public Property paymode_NameHun() As String
            Get
                Try 
                    ' Each paymode_Name getter fails only for its own empty column. An empty
                    ' paymode_NameHun does not stop paymode_NameEng from reading if that column is
                    ' filled.
                    Return CType(Me(Me.tableisvSupplier.paymode_NameHunColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplier.paymode_NameHunColumn) = value
            End Set
        End Property
        
        Public Property paymode_NameEng() As String
            Get
                Try 
                    ' A caller that falls back from one paymode_Name column to another must test
                    ' IsNull on each, because every one of them throws when empty.
                    Return CType(Me(Me.tableisvSupplier.paymode_NameEngColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplier.paymode_NameEngColumn) = value
            End Set
        End Property
        
        Public Property paymode_NameGer() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplier.paymode_NameGerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplier.paymode_NameGerColumn) = value
            End Set
        End Property
        
        Public Property paymode_NameFr() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplier.paymode_NameFrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplier.paymode_NameFrColumn) = value
            End Set
        End Property
        
        Public Property curr_UniId() As Integer
            Get
                ' No wrapping here either, as with paymode_UniId. An empty currency id surfaces as
                ' a plain InvalidCastException.
                Return CType(Me(Me.tableisvSupplier.curr_UniIdColumn),Integer)
            End Get
            Set
                ' Writing an Integer always stores a value, so after any write the unwrapped
                ' getter above cannot fail on this row until DBNull is written back through the
                ' indexer.
                Me(Me.tableisvSupplier.curr_UniIdColumn) = value
            End Set
        End Property
        
        Public Property curr_SysActive() As Boolean
            Get
                Try 
                    ' This getter is wrapped, unlike curr_UniId. When the curr_ columns are empty,
                    ' this one throws StrongTypingException while curr_UniId throws
                    ' InvalidCastException.
                    Return CType(Me(Me.tableisvSupplier.curr_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplier.curr_SysActiveColumn) = value
            End Set
        End Property
        
        Public Property curr_Name() As String
            Get
                Try 
                    ' curr_Name and curr_LongName are separate text columns; either may be empty
                    ' while the other is filled.
                    Return CType(Me(Me.tableisvSupplier.curr_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplier.curr_NameColumn) = value
            End Set
        End Property
        
        Public Property curr_LongName() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplier.curr_LongNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplier.curr_LongNameColumn) = value
            End Set
        End Property
        
        Public Property curr_Cent() As String
            Get
                Try 
                    ' curr_Cent is typed as String, not as a number. It comes back as text, and
                    ' any numeric use needs an explicit parse by the caller.
                    Return CType(Me(Me.tableisvSupplier.curr_CentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplier.curr_CentColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The reservation id is wrapped, unlike the payment-mode and currency ids. An empty value
        ''' gives the typed-data error like the other columns.
        ''' </summary>
        Public Property res_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvSupplier.res_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplier.res_UniIdColumn) = value
            End Set
        End Property
        
        Public Property res_TechId() As Integer
            Get
                Try 
                    ' res_UniId and res_TechId are separate integer columns, each read on its own;
                    ' neither is derived from the other here.
                    Return CType(Me(Me.tableisvSupplier.res_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplier.res_TechIdColumn) = value
            End Set
        End Property
        
        Public Property res_SysActive() As Boolean
            Get
                Try 
                    ' An empty column here throws just as paymode_SysActive and curr_SysActive do.
                    ' A row with no res_ data cannot be read through these getters without IsNull
                    ' checks.
                    Return CType(Me(Me.tableisvSupplier.res_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvSupplier.res_SysActiveColumn) = value
            End Set
        End Property
        
        Public Property res_client_TechId_TourOperator() As Integer
            Get
                Try 
                    ' This getter is wrapped like the other res_ getters, so an empty column fails
                    ' the same way for each of them.
                    Return CType(Me(Me.tableisvSupplier.res_client_TechId_TourOperatorColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing this id leaves res_UniId and res_TechId untouched; each res_ column is
                ' set through its own property.
                Me(Me.tableisvSupplier.res_client_TechId_TourOperatorColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
