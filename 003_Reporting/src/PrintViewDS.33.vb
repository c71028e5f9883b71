' Gives typed read and write access to the columns of one isvCashReceipt row, whose fields include
' both cashrec_* receipt values and office_* values, so callers work with Decimal, Integer,
' Boolean, Date and String instead of Object. Every property first finds its DataColumn through
' the row's tableisvCashReceipt field, then reads or writes the base DataRow indexer with that
' column; if that field is Nothing, every property fails with NullReferenceException. Getters
' convert with CType and turn an InvalidCastException, usually caused by DBNull, into a
' StrongTypingException that keeps the original as its inner exception. Setters hand the typed
' value straight to the indexer, so the row's change tracking, events and column constraints all
' apply. No property reads or writes another, so they can be used in any order.
Partial Public Class PrintViewDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class isvCashReceiptRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Converts the Object returned by the indexer into Decimal; if the column holds the
        ''' Decimal 12.50, the caller gets 12.50 with its two-digit scale kept, since the boxed
        ''' Decimal is unboxed rather than recomputed.
        ''' </summary>
        Public Property cashrec_Price1() As Decimal
            Get
                ' The Try covers only the lookup and conversion, so a missing value reaches
                ' callers as StrongTypingException, a single exception type they can catch for any
                ' getter on this row.
                Try 
                    ' The indexer returns the current version of the field; on a row whose
                    ' RowState is Deleted it throws DeletedRowInaccessibleException instead, and
                    ' since that is not an InvalidCastException it leaves this getter unwrapped.
                    Return CType(Me(Me.tableisvCashReceipt.cashrec_Price1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    ' DBNull.Value has no conversion to Decimal, so a null price ends up here; the
                    ' caught exception is passed as InnerException so its details survive beneath
                    ' the fixed message.
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing through the indexer raises the table's ColumnChanging and ColumnChanged
                ' events and, outside a BeginEdit block, marks an Unchanged row as Modified at
                ' once. Because value is typed Decimal, this setter can never store DBNull.
                Me(Me.tableisvCashReceipt.cashrec_Price1Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Uses the same read, convert and wrap steps as cashrec_Price1 but on its own column, so
        ''' Price2 can throw on DBNull even while Price1 holds a value; each price slot has to be
        ''' checked separately.
        ''' </summary>
        Public Property cashrec_Price2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.cashrec_Price2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' Only cashrec_Price2Column changes; Price1, Price3 and the HUF prices keep their
                ' values, as nothing in this class keeps a sum or ratio among them in step.
                Me(Me.tableisvCashReceipt.cashrec_Price2Column) = value
            End Set
        End Property
        
        Public Property cashrec_Price3() As Decimal
            Get
                Try 
                    ' A third independent price column; a row may carry values in some of the
                    ' three slots and DBNull in others, and only the slot being read decides
                    ' whether this getter throws.
                    Return CType(Me(Me.tableisvCashReceipt.cashrec_Price3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.cashrec_Price3Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' cashrec_PriceHUF1 is a separate column from cashrec_Price1 and no conversion links them
        ''' here: writing 100 to Price1 leaves PriceHUF1 at whatever it already held.
        ''' </summary>
        Public Property cashrec_PriceHUF1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.cashrec_PriceHUF1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' The setter itself applies no rounding, so a Decimal such as 1234.56 is handed to
                ' the row with its fraction intact.
                Me(Me.tableisvCashReceipt.cashrec_PriceHUF1Column) = value
            End Set
        End Property
        
        Public Property cashrec_PriceHUF2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.cashrec_PriceHUF2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.cashrec_PriceHUF2Column) = value
            End Set
        End Property
        
        Public Property cashrec_PriceHUF3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.cashrec_PriceHUF3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.cashrec_PriceHUF3Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CType from Object to Integer goes through the Visual Basic conversion helpers, which
        ''' unbox a stored Integer directly; a wider numeric value above 2147483647 would instead
        ''' raise OverflowException, which this Catch does not translate.
        ''' </summary>
        Public Property cashrec_pretence_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.cashrec_pretence_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    ' A DBNull id throws here rather than reading as 0, so a returned 0 is always
                    ' a value actually stored in the column, never a default for a missing
                    ' reference.
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.cashrec_pretence_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A DBNull flag throws instead of reading as False, so code that wants an unset printed
        ''' state to count as False must catch StrongTypingException itself.
        ''' </summary>
        Public Property cashrec_Printed() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.cashrec_PrintedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning True or False replaces any DBNull with a real value; with a Boolean
                ' parameter there is no way to return the flag to DBNull through this property.
                Me(Me.tableisvCashReceipt.cashrec_PrintedColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Read independently of cashrec_Printed: nothing here stops a row from holding True in
        ''' both flags, or requires one to be set before the other.
        ''' </summary>
        Public Property cashrec_Storno() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.cashrec_StornoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.cashrec_StornoColumn) = value
            End Set
        End Property
        
        Public Property cashrec_TransNumber() As String
            Get
                Try 
                    ' For String properties, CType of DBNull.Value also raises
                    ' InvalidCastException, so a null text field fails the same way as a null
                    ' number instead of coming back as Nothing.
                    Return CType(Me(Me.tableisvCashReceipt.cashrec_TransNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' The string is stored as given; if the column defines a MaxLength, a longer value
                ' makes the indexer throw ArgumentException and the row keeps its previous value.
                Me(Me.tableisvCashReceipt.cashrec_TransNumberColumn) = value
            End Set
        End Property
        
        Public Property cashrec_BankAccountNumber() As String
            Get
                Try 
                    ' Returned exactly as stored: no trimming, padding or format check happens in
                    ' this getter, so spaces or separators in the column reach the caller
                    ' unchanged.
                    Return CType(Me(Me.tableisvCashReceipt.cashrec_BankAccountNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.cashrec_BankAccountNumberColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The token number, member number, card number and license number are four separate String
        ''' columns; this class neither joins nor cross-checks them, so each can be null or filled
        ''' on its own.
        ''' </summary>
        Public Property cashrec_TokenNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.cashrec_TokenNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.cashrec_TokenNumberColumn) = value
            End Set
        End Property
        
        Public Property cashrec_TokenMemberNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.cashrec_TokenMemberNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.cashrec_TokenMemberNumberColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' cashrec_Delivered and cashrec_DeliveredDate are stored apart: setting this flag to True
        ''' does not fill in the date, and a row can hold True with a DBNull date, in which case
        ''' reading the date throws.
        ''' </summary>
        Public Property cashrec_Delivered() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.cashrec_DeliveredColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.cashrec_DeliveredColumn) = value
            End Set
        End Property
        
        Public Property cashrec_DeliveredDate() As Date
            Get
                Try 
                    ' A stored DateTime is unboxed with its time of day intact; nothing here
                    ' truncates it, so a value recorded at 14:30 comes back at 14:30, not
                    ' midnight.
                    Return CType(Me(Me.tableisvCashReceipt.cashrec_DeliveredDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' Setting the date does not touch cashrec_Delivered, and the Date parameter means
                ' a missing date cannot be written back through this property.
                Me(Me.tableisvCashReceipt.cashrec_DeliveredDateColumn) = value
            End Set
        End Property
        
        Public Property cashrec_PositionNumber() As String
            Get
                Try 
                    ' Position numbers are handled as text, so a value such as 007 keeps its
                    ' leading zeros; no numeric parsing is applied here.
                    Return CType(Me(Me.tableisvCashReceipt.cashrec_PositionNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.cashrec_PositionNumberColumn) = value
            End Set
        End Property
        
        Public Property cashrec_TokenCardNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.cashrec_TokenCardNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.cashrec_TokenCardNumberColumn) = value
            End Set
        End Property
        
        Public Property cashrec_TokenLicenseNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.cashrec_TokenLicenseNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.cashrec_TokenLicenseNumberColumn) = value
            End Set
        End Property
        
        Public Property cashrec_BankReceiptNumber() As String
            Get
                Try 
                    ' cashrec_BankReceiptNumber and cashrec_BankReceiptDate form no checked pair:
                    ' either can be filled while the other is DBNull, and only the one being read
                    ' decides whether an exception is raised.
                    Return CType(Me(Me.tableisvCashReceipt.cashrec_BankReceiptNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.cashrec_BankReceiptNumberColumn) = value
            End Set
        End Property
        
        Public Property cashrec_BankReceiptDate() As Date
            Get
                Try 
                    ' A missing bank receipt date throws rather than returning Date.MinValue, so
                    ' callers never receive a default Date from this getter.
                    Return CType(Me(Me.tableisvCashReceipt.cashrec_BankReceiptDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.cashrec_BankReceiptDateColumn) = value
            End Set
        End Property
        
        Public Property cashrec_Comment() As String
            Get
                Try 
                    ' The comment column is read as strictly as the identifiers: a DBNull comment
                    ' throws, so code showing optional comments has to handle the exception on
                    ' rows without one.
                    Return CType(Me(Me.tableisvCashReceipt.cashrec_CommentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.cashrec_CommentColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' From here on the properties read office_* columns held in the same row as the cashrec_*
        ''' columns; each row carries its own copy, so editing office_Name on one row leaves other
        ''' rows with the same office_UniId unchanged.
        ''' </summary>
        Public Property office_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.office_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.office_UniIdColumn) = value
            End Set
        End Property
        
        Public Property office_TechId() As Integer
            Get
                Try 
                    ' office_TechId and office_UniId are separate Integer columns; neither getter
                    ' derives one from the other, so they can disagree if written independently.
                    Return CType(Me(Me.tableisvCashReceipt.office_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.office_TechIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' office_SysActive and office_Active are two distinct Boolean columns; each getter returns
        ''' its own flag as stored and neither combines the two.
        ''' </summary>
        Public Property office_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.office_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.office_SysActiveColumn) = value
            End Set
        End Property
        
        Public Property office_center_TechId() As Integer
            Get
                Try 
                    ' office_center_TechId is only an Integer on this row; no related row is
                    ' looked up here, so following it to another record is left to the caller.
                    Return CType(Me(Me.tableisvCashReceipt.office_center_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.office_center_TechIdColumn) = value
            End Set
        End Property
        
        Public Property office_Name() As String
            Get
                Try 
                    ' Each office text field from name to contact is read on its own; a row with a
                    ' name but a DBNull address still throws when office_Address is read.
                    Return CType(Me(Me.tableisvCashReceipt.office_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.office_NameColumn) = value
            End Set
        End Property
        
        Public Property office_PostCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.office_PostCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.office_PostCodeColumn) = value
            End Set
        End Property
        
        Public Property office_City() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.office_CityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.office_CityColumn) = value
            End Set
        End Property
        
        Public Property office_Address() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.office_AddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.office_AddressColumn) = value
            End Set
        End Property
        
        Public Property office_Telephone() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.office_TelephoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.office_TelephoneColumn) = value
            End Set
        End Property
        
        Public Property office_Fax() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.office_FaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.office_FaxColumn) = value
            End Set
        End Property
        
        Public Property office_Email() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.office_EmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.office_EmailColumn) = value
            End Set
        End Property
        
        Public Property office_Contact() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.office_ContactColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.office_ContactColumn) = value
            End Set
        End Property
        
        Public Property office_NUCode() As String
            Get
                Try 
                    ' office_NUCode, office_IATA and office_PCC are plain strings here; no length
                    ' or character rules are checked, so whatever the column holds is returned.
                    Return CType(Me(Me.tableisvCashReceipt.office_NUCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.office_NUCodeColumn) = value
            End Set
        End Property
        
        Public Property office_IATA() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.office_IATAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.office_IATAColumn) = value
            End Set
        End Property
        
        Public Property office_Active() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.office_ActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.office_ActiveColumn) = value
            End Set
        End Property
        
        Public Property office_QUALARA_UniId() As Integer
            Get
                Try 
                    ' office_QUALARA_UniId and office_trag_UniId are Integer columns read like
                    ' office_UniId; a DBNull in either throws rather than returning 0.
                    Return CType(Me(Me.tableisvCashReceipt.office_QUALARA_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.office_QUALARA_UniIdColumn) = value
            End Set
        End Property
        
        Public Property office_trag_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.office_trag_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.office_trag_UniIdColumn) = value
            End Set
        End Property
        
        Public Property office_PCC() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.office_PCCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.office_PCCColumn) = value
            End Set
        End Property
        
        Public Property office_FilterFlightTickets() As Boolean
            Get
                Try 
                    ' Returned as the stored Boolean only; this row applies no filtering of its
                    ' own based on the flag's value.
                    Return CType(Me(Me.tableisvCashReceipt.office_FilterFlightTicketsColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.office_FilterFlightTicketsColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returned as a whole Integer with no range check: a stored 15 reads as 15, and a stored
        ''' 150 or -5 reads back unchanged, so no 0 to 100 limit is applied here.
        ''' </summary>
        Public Property office_DefaultDiscountPercent() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.office_DefaultDiscountPercentColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' The Integer parameter rules out fractions: a caller holding 12.5 must convert
                ' first, and CInt(12.5) gives 12 because Visual Basic rounds halves to even.
                Me(Me.tableisvCashReceipt.office_DefaultDiscountPercentColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Kept apart from office_DefaultDiscountPercent; the percent setter does not consult this
        ''' flag, so writes to the percent succeed whatever this flag holds.
        ''' </summary>
        Public Property office_DiscountModifiable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.office_DiscountModifiableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.office_DiscountModifiableColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' office_SmtpHost, Port, Login, Password, Subject and To are six independent columns; each
        ''' getter throws on its own DBNull even when the other five are filled.
        ''' </summary>
        Public Property office_SmtpHost() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.office_SmtpHostColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.office_SmtpHostColumn) = value
            End Set
        End Property
        
        Public Property office_SmtpPort() As Integer
            Get
                Try 
                    ' A missing port throws instead of returning 0, and any stored Integer is
                    ' returned, as nothing here checks the 1 to 65535 port range.
                    Return CType(Me(Me.tableisvCashReceipt.office_SmtpPortColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.office_SmtpPortColumn) = value
            End Set
        End Property
        
        Public Property office_SmtpLogin() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.office_SmtpLoginColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.office_SmtpLoginColumn) = value
            End Set
        End Property
        
        Public Property office_SmtpPassword() As String
            Get
                Try 
                    ' Returned exactly as stored in the column, with no decoding or masking done
                    ' in this getter.
                    Return CType(Me(Me.tableisvCashReceipt.office_SmtpPasswordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.office_SmtpPasswordColumn) = value
            End Set
        End Property
        
        Public Property office_SmtpSubject() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.office_SmtpSubjectColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.office_SmtpSubjectColumn) = value
            End Set
        End Property
        
        Public Property office_SmtpTo() As String
            Get
                Try 
                    ' Read as one String; this getter does not split it, so several addresses kept
                    ' in the column reach the caller as a single value.
                    Return CType(Me(Me.tableisvCashReceipt.office_SmtpToColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' Like every setter here, this writes only to the in-memory row; the change stays
                ' pending until AcceptChanges or RejectChanges is called on the row or its table.
                Me(Me.tableisvCashReceipt.office_SmtpToColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
