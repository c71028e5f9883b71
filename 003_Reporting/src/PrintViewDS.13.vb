' Exposes each field of an isvInvoice data row as a typed property, backed by the row's untyped
' indexer and the column objects reached through the row's tableisvInvoice reference. Every getter
' reads the boxed field value and converts it with CType, and every setter hands its typed value
' straight to the indexer, so DataRow does the type checking and change tracking. All getters
' except inv_UniId wrap the conversion in Try and turn an InvalidCastException into
' StrongTypingException, so reading an empty field fails instead of returning a default. Callers
' must therefore read only fields known to hold a value.
Partial Public Class PrintViewDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class isvInvoiceRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Getter and setter share the row's storage: the value set here is what the next get
        ''' returns after conversion back through CType, so setting 7 and then reading gives 7.
        ''' </summary>
        Public Property office_QUALARA_UniId() As Integer
            Get
                Try 
                    ' Me(column) returns the field as Object, and CType to Integer unboxes or
                    ' converts it; a boxed 42 gives 42, while DBNull.Value raises
                    ' InvalidCastException.
                    Return CType(Me(Me.tableisvInvoice.office_QUALARA_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    ' Only InvalidCastException is translated, and the catch does not look at the
                    ' cause, so any failed conversion is reported with this DBNull message. Other
                    ' exceptions, such as OverflowException from a value outside the Integer
                    ' range, pass through unchanged. The original exception is kept as the inner
                    ' exception.
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing through the DataRow indexer lets DataRow check the value against the
                ' column and record the change. An Integer parameter can never be DBNull, so this
                ' setter cannot clear the field.
                Me(Me.tableisvInvoice.office_QUALARA_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads and converts like office_QUALARA_UniId but from its own column; an empty field
        ''' throws rather than returning 0.
        ''' </summary>
        Public Property office_trag_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoice.office_trag_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' Same pattern as office_QUALARA_UniId: the setter stores the Integer unchecked, and
                ' the getter throws StrongTypingException when the field is empty.
                Me(Me.tableisvInvoice.office_trag_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CType to String also rejects DBNull, so an empty field throws here instead of returning
        ''' Nothing or an empty string.
        ''' </summary>
        Public Property office_PCC() As String
            Get
                Try 
                    ' A non-string stored value is turned into its text form; a boxed 123 comes
                    ' back as "123".
                    Return CType(Me(Me.tableisvInvoice.office_PCCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoice.office_PCCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean fields follow the same rule: DBNull throws, so this property never reports False
        ''' for a flag that was never set.
        ''' </summary>
        Public Property office_FilterFlightTickets() As Boolean
            Get
                Try 
                    ' CType to Boolean also converts other boxed values; a numeric 0 yields False
                    ' and any non-zero number yields True.
                    Return CType(Me(Me.tableisvInvoice.office_FilterFlightTicketsColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoice.office_FilterFlightTicketsColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returned as a whole Integer with no range check in either direction, so a stored 150 or
        ''' -5 is read and written exactly as it is.
        ''' </summary>
        Public Property office_DefaultDiscountPercent() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoice.office_DefaultDiscountPercentColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' The setter accepts any Integer; limits, if any, come only from the column or
                ' from callers.
                Me(Me.tableisvInvoice.office_DefaultDiscountPercentColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing in this class ties this flag to office_DefaultDiscountPercent; each field is
        ''' read and written on its own.
        ''' </summary>
        Public Property office_DiscountModifiable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoice.office_DiscountModifiableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoice.office_DiscountModifiableColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The SMTP fields that follow are plain String and Integer fields on the row; this class
        ''' neither combines nor checks them, so code reading them together must expect each one to
        ''' throw separately when its field is empty.
        ''' </summary>
        Public Property office_SmtpHost() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoice.office_SmtpHostColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoice.office_SmtpHostColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Read as Integer with no range check; a stored 587 returns 587, and an empty field throws
        ''' StrongTypingException rather than giving 0.
        ''' </summary>
        Public Property office_SmtpPort() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoice.office_SmtpPortColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoice.office_SmtpPortColumn) = value
            End Set
        End Property
        
        Public Property office_SmtpLogin() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoice.office_SmtpLoginColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoice.office_SmtpLoginColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stored and returned as the same String, with no change to the value in either direction.
        ''' </summary>
        Public Property office_SmtpPassword() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoice.office_SmtpPasswordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoice.office_SmtpPasswordColumn) = value
            End Set
        End Property
        
        Public Property office_SmtpSubject() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoice.office_SmtpSubjectColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoice.office_SmtpSubjectColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' An empty field throws on read, so a consumer cannot fall back to a blank recipient
        ''' through this getter.
        ''' </summary>
        Public Property office_SmtpTo() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoice.office_SmtpToColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoice.office_SmtpToColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unlike every other getter in this class, this one has no Try block.
        ''' </summary>
        Public Property inv_UniId() As Integer
            Get
                ' An empty field here raises InvalidCastException directly, so callers that catch
                ' StrongTypingException for empty fields will not catch a failure from this
                ' getter.
                Return CType(Me(Me.tableisvInvoice.inv_UniIdColumn),Integer)
            End Get
            Set
                ' Assigns the key value like any other field; nothing in this setter prevents
                ' changing it on an existing row.
                Me(Me.tableisvInvoice.inv_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer identifiers like this one return the stored number as is; an empty field cannot
        ''' be read as 0 and throws.
        ''' </summary>
        Public Property inv_invtype_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoice.inv_invtype_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoice.inv_invtype_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same conversion as inv_invtype_UniId; a stored 3 returns 3 and DBNull throws
        ''' StrongTypingException.
        ''' </summary>
        Public Property inv_paymode_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoice.inv_paymode_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoice.inv_paymode_UniIdColumn) = value
            End Set
        End Property
        
        Public Property inv_curr_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoice.inv_curr_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoice.inv_curr_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Independent of the office_ fields above: setting inv_office_UniId does not change
        ''' office_QUALARA_UniId or any other office_ value on the row.
        ''' </summary>
        Public Property inv_office_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoice.inv_office_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoice.inv_office_UniIdColumn) = value
            End Set
        End Property
        
        Public Property inv_center_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoice.inv_center_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoice.inv_center_UniIdColumn) = value
            End Set
        End Property
        
        Public Property inv_user_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoice.inv_user_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoice.inv_user_UniIdColumn) = value
            End Set
        End Property
        
        Public Property inv_client_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoice.inv_client_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoice.inv_client_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Read and written as a plain Integer; no lookup or check of the referenced value happens
        ''' here.
        ''' </summary>
        Public Property inv_res_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoice.inv_res_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoice.inv_res_TechIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' An empty field throws on read, so code that looks at this value on rows where it may be
        ''' unset must first be sure the field holds a value.
        ''' </summary>
        Public Property inv_inv_UniId_Storno() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoice.inv_inv_UniId_StornoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoice.inv_inv_UniId_StornoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Handled exactly like inv_inv_UniId_Storno; the two fields are independent, and setting
        ''' one leaves the other unchanged.
        ''' </summary>
        Public Property inv_inv_UniId_Correction() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoice.inv_inv_UniId_CorrectionColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoice.inv_inv_UniId_CorrectionColumn) = value
            End Set
        End Property
        
        Public Property inv_country_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoice.inv_country_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoice.inv_country_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Kept as a String, so leading zeros and other characters survive; "000123" is returned as
        ''' "000123", not as a number.
        ''' </summary>
        Public Property inv_Number() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoice.inv_NumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoice.inv_NumberColumn) = value
            End Set
        End Property
        
        Public Property inv_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoice.inv_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoice.inv_NameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Kept as text, so a post code such as "01234" keeps its leading zero.
        ''' </summary>
        Public Property inv_PostCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoice.inv_PostCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoice.inv_PostCodeColumn) = value
            End Set
        End Property
        
        Public Property inv_City() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoice.inv_CityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoice.inv_CityColumn) = value
            End Set
        End Property
        
        Public Property inv_Address() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoice.inv_AddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoice.inv_AddressColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CType to Date unboxes a stored DateTime unchanged, including its time of day; DBNull
        ''' throws, so no default such as Date.MinValue is ever returned.
        ''' </summary>
        Public Property inv_MakeOutDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoice.inv_MakeOutDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoice.inv_MakeOutDateColumn) = value
            End Set
        End Property
        
        Public Property inv_FulFilmentDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoice.inv_FulFilmentDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoice.inv_FulFilmentDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing here compares this date with inv_MakeOutDate or inv_FulFilmentDate; any order of
        ''' dates is stored as given.
        ''' </summary>
        Public Property inv_DeadlineDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoice.inv_DeadlineDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoice.inv_DeadlineDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' An empty field throws on read, so the getter alone cannot be used to test whether a
        ''' value is present.
        ''' </summary>
        Public Property inv_PaymentDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoice.inv_PaymentDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoice.inv_PaymentDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This date and inv_TripDateTo are independent fields; a "to" date earlier than the "from"
        ''' date is neither rejected nor swapped here.
        ''' </summary>
        Public Property inv_TripDateFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoice.inv_TripDateFromColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoice.inv_TripDateFromColumn) = value
            End Set
        End Property
        
        Public Property inv_TripDateTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoice.inv_TripDateToColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoice.inv_TripDateToColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal keeps exact base-10 values, so a stored 1234.50 returns 1234.50; a boxed Double
        ''' such as 0.1 is converted to Decimal by CType.
        ''' </summary>
        Public Property inv_Price() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoice.inv_PriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoice.inv_PriceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' No relation between inv_Price, inv_PriceHUF and the two rate fields is computed or
        ''' enforced here; setting one leaves the others as they were.
        ''' </summary>
        Public Property inv_PriceHUF() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoice.inv_PriceHUFColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoice.inv_PriceHUFColumn) = value
            End Set
        End Property
        
        Public Property inv_CurrRateFulFill() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoice.inv_CurrRateFulFillColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoice.inv_CurrRateFulFillColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Like inv_CurrRateFulFill, this is a stored Decimal; no rounding is applied on read or
        ''' write.
        ''' </summary>
        Public Property inv_CurrRatePayment() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoice.inv_CurrRatePaymentColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoice.inv_CurrRatePaymentColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Header and footer text are separate fields; an empty field throws rather than reading as
        ''' an empty string.
        ''' </summary>
        Public Property inv_CommentHeader() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoice.inv_CommentHeaderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoice.inv_CommentHeaderColumn) = value
            End Set
        End Property
        
        Public Property inv_CommentFooter() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoice.inv_CommentFooterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoice.inv_CommentFooterColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Setting inv_Printed does not touch inv_PrintCount; the two are separate fields.
        ''' </summary>
        Public Property inv_Printed() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoice.inv_PrintedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoice.inv_PrintedColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Changing the count takes a read, an addition and a set done by the caller; e.g. reading
        ''' 2 and writing 3. An empty field throws on the read, so the first increment needs a
        ''' starting value already stored.
        ''' </summary>
        Public Property inv_PrintCount() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoice.inv_PrintCountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoice.inv_PrintCountColumn) = value
            End Set
        End Property
        
        Public Property inv_Package() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoice.inv_PackageColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoice.inv_PackageColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Independent of inv_inv_UniId_Storno; setting one leaves the other unchanged.
        ''' </summary>
        Public Property inv_StornoDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoice.inv_StornoDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoice.inv_StornoDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Like inv_Printed and inv_DeliveredDate, these are separate fields; marking delivered
        ''' does not fill in a date.
        ''' </summary>
        Public Property inv_Delivered() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoice.inv_DeliveredColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoice.inv_DeliveredColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' An empty field throws, so rows not yet delivered cannot be read here without a stored
        ''' date.
        ''' </summary>
        Public Property inv_DeliveredDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoice.inv_DeliveredDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoice.inv_DeliveredDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stored apart from inv_Price; no difference between the two is computed or checked in
        ''' this class.
        ''' </summary>
        Public Property inv_ContractPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoice.inv_ContractPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoice.inv_ContractPriceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Kept as a String, so values with letters or leading zeros, such as "007A", are returned
        ''' exactly as stored.
        ''' </summary>
        Public Property inv_PositionNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoice.inv_PositionNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoice.inv_PositionNumberColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
