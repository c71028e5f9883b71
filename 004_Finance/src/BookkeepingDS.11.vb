Option Strict Off
Option Explicit On

Partial Public Class BookkeepingDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class isvBookkeeping_SupplierRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Every getter in this row follows one rule. The raw value is converted with CType, and
        ''' any InvalidCastException, whether it comes from DBNull or from a value that will not
        ''' convert, is rethrown as StrongTypingException with the original kept as the inner
        ''' exception. Callers that may meet an empty column have to test it before reading.
        ''' </summary>
        Public Property client_ContactName() As String
            Get
                ' Only InvalidCastException is caught here. Any other exception from the indexer
                ' or the conversion reaches the caller as it is. One example is
                ' DeletedRowInaccessibleException, raised when the row has been deleted.
                Try 
                    ' CType from DBNull to String throws rather than giving Nothing or an empty
                    ' string, so a missing contact name surfaces as an exception and not as blank
                    ' text.
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.client_ContactNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The message always names DBNull, even when the real cause was a stored value
                    ' that would not convert. The inner exception e carries the actual conversion
                    ' error, so a handler or a log entry has to look at InnerException to tell the
                    ' two cases apart.
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' The setter writes through the DataRow indexer. Conversion to the column's
                ' DataType, the column's constraints and the ColumnChanging and ColumnChanged
                ' events all apply to this assignment.
                Me(Me.tableisvBookkeeping_Supplier.client_ContactNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The phone number is read and written as String. A stored text value such as "0612" comes
        ''' back with its leading zero and any plus sign or spaces intact, which a numeric property
        ''' would lose.
        ''' </summary>
        Public Property client_ContactPhone() As String
            Get
                Try 
                    ' The indexer reads the row's default version. Between BeginEdit and EndEdit
                    ' that is the Proposed value, and at other times it is the Current one, so a
                    ' read during an open edit sees the uncommitted value.
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.client_ContactPhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' Callers that want to avoid this exception for an empty column have to write
                    ' DBNull checks against the table's column themselves. The getter gives no
                    ' fallback value.
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' If the column declares a MaxLength, ADO.NET rejects a longer string with an
                ' ArgumentException. The column keeps its previous value in that case.
                Me(Me.tableisvBookkeeping_Supplier.client_ContactPhoneColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A DBNull here is not read as False. The getter throws, so an unset flag stays distinct
        ''' from a stored False.
        ''' </summary>
        Public Property client_Delivered() As Boolean
            Get
                Try 
                    ' With Option Strict Off, CType from Object becomes a runtime conversion that
                    ' accepts more than a stored Boolean. A nonzero number reads as True, zero as
                    ' False, and the texts "True" and "False" convert by their words.
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.client_DeliveredColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' A Boolean parameter cannot carry DBNull, so this setter only ever writes True or
                ' False. Emptying the column again takes a direct write of DBNull through the row
                ' indexer.
                Me(Me.tableisvBookkeeping_Supplier.client_DeliveredColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The BSP code is returned exactly as stored, as text. No trimming, padding or case change
        ''' happens on the way in or out.
        ''' </summary>
        Public Property client_airline_BSPCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.client_airline_BSPCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning Nothing to a String property is handed straight to the indexer. The
                ' setter does not turn it into an empty string first.
                Me(Me.tableisvBookkeeping_Supplier.client_airline_BSPCodeColumn) = value
            End Set
        End Property
        
        Public Property client_PCC() As String
            Get
                Try 
                    ' If the column holds a non-string value, the runtime conversion formats it as
                    ' text rather than throwing. A stored Integer 7, for example, comes back as
                    ' "7".
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.client_PCCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Supplier.client_PCCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer getters give no default of 0 on DBNull; they throw like the others, so a 0 read
        ''' back is always a stored 0.
        ''' </summary>
        Public Property country_UniId() As Integer
            Get
                Try 
                    ' CType from Object to Integer uses VB rounding when the stored value is
                    ' fractional. Halves go to the even neighbour, so 2.5 reads as 2 and 3.5 as 4.
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.country_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    ' A stored value outside the Integer range raises OverflowException, not
                    ' InvalidCastException. It is therefore not wrapped here and reaches the
                    ' caller unchanged.
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing a value equal to the one already stored still counts as an edit. An
                ' attached Unchanged row becomes Modified and will show up in GetChanges.
                Me(Me.tableisvBookkeeping_Supplier.country_UniIdColumn) = value
            End Set
        End Property
        
        Public Property country_SysActive() As Boolean
            Get
                Try 
                    ' Each getter reads the row afresh and nothing is cached. Two reads can differ
                    ' if a ColumnChanged handler or other code wrote to the column in between.
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.country_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' DataRow writes are not thread safe. Setters called concurrently on rows of the
                ' same table need locking outside this class.
                Me(Me.tableisvBookkeeping_Supplier.country_SysActiveColumn) = value
            End Set
        End Property
        
        Public Property country_NameHun() As String
            Get
                Try 
                    ' The country name is returned as stored, with no trimming or normalising.
                    ' Comparisons against fixed text therefore depend on the exact stored
                    ' characters.
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.country_NameHunColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Supplier.country_NameHunColumn) = value
            End Set
        End Property
        
        Public Property country_cont_UniId() As Integer
            Get
                Try 
                    ' As with the other Integer ids, a DBNull here throws. A row with no linked
                    ' continent must be checked for DBNull before this property is read.
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.country_cont_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Supplier.country_cont_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This flag and country_IsHungary are separate columns, and nothing in this row keeps them
        ''' consistent with each other or with country_Code.
        ''' </summary>
        Public Property country_EU() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.country_EUColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Supplier.country_EUColumn) = value
            End Set
        End Property
        
        Public Property country_TelPrefix() As String
            Get
                Try 
                    ' The prefix is a column of its own. None of these properties combines it with
                    ' client_ContactPhone, so a caller that needs a full number has to join the
                    ' two itself.
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.country_TelPrefixColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Supplier.country_TelPrefixColumn) = value
            End Set
        End Property
        
        Public Property country_IsHungary() As Boolean
            Get
                Try 
                    ' This flag is read the same way as country_EU and converts under the same
                    ' runtime rules. A nonzero numeric value, for example, reads as True.
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.country_IsHungaryColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Supplier.country_IsHungaryColumn) = value
            End Set
        End Property
        
        Public Property country_Code() As String
            Get
                Try 
                    ' The country code comes back as stored text. Nothing here checks its length
                    ' or case against the other country_ columns.
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.country_CodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Supplier.country_CodeColumn) = value
            End Set
        End Property
        
        Public Property country_curr_UniId() As Integer
            Get
                Try 
                    ' The currency id linked to the country is a different column from
                    ' supp_curr_UniId. Reading one says nothing about the other.
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.country_curr_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Supplier.country_curr_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The payment mode here comes from its own column. It is read and written independently of
        ''' supp_paymode_UniId, which only has null helpers in this row.
        ''' </summary>
        Public Property paymode_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.paymode_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Supplier.paymode_UniIdColumn) = value
            End Set
        End Property
        
        Public Property suppdet_UniId() As Integer
            Get
                Try 
                    ' This id and suppdet_supp_UniId are independent Integer columns. Setting one
                    ' through its property does not update or check the other.
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.suppdet_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Supplier.suppdet_UniIdColumn) = value
            End Set
        End Property
        
        Public Property suppdet_supp_UniId() As Integer
            Get
                Try 
                    ' Nothing in this getter checks that the value matches an existing row. It
                    ' returns whatever integer the column holds.
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.suppdet_supp_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Supplier.suppdet_supp_UniIdColumn) = value
            End Set
        End Property
        
        Public Property suppdet_PositionNumber() As String
            Get
                Try 
                    ' The position number is text, so ordering by this property is alphabetical.
                    ' "10" sorts before "9", and numeric order needs an explicit conversion.
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.suppdet_PositionNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Supplier.suppdet_PositionNumberColumn) = value
            End Set
        End Property
        
        Public Property suppdet_VAT_UniId() As Integer
            Get
                Try 
                    ' The VAT id is stored apart from AFAKulcs and AfaAzon. Changing it through
                    ' the setter does not refresh either of them.
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.suppdet_VAT_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Supplier.suppdet_VAT_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The value comes back as Decimal, so sums of amounts stay exact; for example, 100.10 +
        ''' 27.03 gives 127.13 with no binary rounding.
        ''' </summary>
        Public Property suppdet_NetPrice() As Decimal
            Get
                Try 
                    ' A stored Decimal keeps its scale through CType. A value stored as 100.10
                    ' therefore prints as "100.10", not "100.1".
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.suppdet_NetPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Supplier.suppdet_NetPriceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The VAT amount sits in its own column beside the net price. Nothing in this row
        ''' recomputes it from the net price or from AFAKulcs, so changing one leaves the others as
        ''' they were.
        ''' </summary>
        Public Property suppdet_VATPrice() As Decimal
            Get
                Try 
                    ' The VAT amount is returned as stored and is not checked against
                    ' suppdet_NetPrice multiplied by AFAKulcs. Any rounding was applied before the
                    ' value reached this column.
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.suppdet_VATPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Supplier.suppdet_VATPriceColumn) = value
            End Set
        End Property
        
        Public Property suppdet_Comment() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.suppdet_CommentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' A long comment can run into a MaxLength limit on the column. The assignment then
                ' fails with an ArgumentException and the old text stays in place.
                Me(Me.tableisvBookkeeping_Supplier.suppdet_CommentColumn) = value
            End Set
        End Property
        
        Public Property suppdet_ReservationNumber() As String
            Get
                Try 
                    ' The reservation number is plain text. Values that look numeric are not
                    ' trimmed or reformatted.
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.suppdet_ReservationNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Supplier.suppdet_ReservationNumberColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' As with the other Decimal reads, DBNull throws here instead of reading as 0.
        ''' </summary>
        Public Property AFAKulcs() As Decimal
            Get
                Try 
                    ' The rate is returned as stored, with no scaling applied here. Whatever form
                    ' the column holds it in is what callers receive.
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.AFAKulcsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Supplier.AFAKulcsColumn) = value
            End Set
        End Property
        
        Public Property AfaAzon() As String
            Get
                Try 
                    ' The VAT identifier is text and may differ from suppdet_VAT_UniId. The two
                    ' properties read separate columns.
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.AfaAzonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Supplier.AfaAzonColumn) = value
            End Set
        End Property
        
        Public Property office_TechId() As Integer
            Get
                Try 
                    ' A stored fractional or out-of-range value is handled by the same runtime
                    ' conversion rules described for country_UniId.
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.office_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Supplier.office_TechIdColumn) = value
            End Set
        End Property
        
        Public Property cashreg_cashregtype_UniId() As Integer
            Get
                Try 
                    ' The cash register type id is read like the other Integer ids. It throws on
                    ' DBNull rather than reading as 0.
                    Return CType(Me(Me.tableisvBookkeeping_Supplier.cashreg_cashregtype_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvBookkeeping_Supplier.cashreg_cashregtype_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The Is..Null helpers test for DBNull only. An empty string, a zero or False stored in
        ''' the column counts as a value, and the helper returns False.
        ''' </summary>
        Public Function Issupp_NumberNull() As Boolean
            ' IsNull reads the row's default version, like the getters do. During an open edit it
            ' therefore tests the proposed value, not the last accepted one.
            Return Me.IsNull(Me.tableisvBookkeeping_Supplier.supp_NumberColumn)
        End Function
        
        ''' <summary>
        ''' The Set..Null helpers store DBNull, not Nothing, 0 or an empty string, so the matching
        ''' Is..Null returns True afterwards. If the column does not allow nulls, ADO.NET refuses
        ''' this write with a NoNullAllowedException. On an attached, unchanged row the write also
        ''' marks the row as Modified.
        ''' </summary>
        Public Sub Setsupp_NumberNull()
            ' Convert.DBNull is the same object as DBNull.Value, so this write is the ordinary way
            ' of emptying a DataRow column.
            Me(Me.tableisvBookkeeping_Supplier.supp_NumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_NameNull() As Boolean
            ' Test this before reading a supp_ column through any getter that follows the DBNull
            ' rule above. Such a getter throws instead of returning a default.
            Return Me.IsNull(Me.tableisvBookkeeping_Supplier.supp_NameColumn)
        End Function
        
        Public Sub Setsupp_NameNull()
            Me(Me.tableisvBookkeeping_Supplier.supp_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_OriginalNumberNull() As Boolean
            ' The original number is checked apart from supp_Number. One can be null while the
            ' other holds a value.
            Return Me.IsNull(Me.tableisvBookkeeping_Supplier.supp_OriginalNumberColumn)
        End Function
        
        Public Sub Setsupp_OriginalNumberNull()
            Me(Me.tableisvBookkeeping_Supplier.supp_OriginalNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_supptype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Supplier.supp_supptype_UniIdColumn)
        End Function
        
        Public Sub Setsupp_supptype_UniIdNull()
            ' Emptying the supplier type id removes only this column's value. No related lookup
            ' column in the row is cleared along with it.
            Me(Me.tableisvBookkeeping_Supplier.supp_supptype_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_paymode_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Supplier.supp_paymode_UniIdColumn)
        End Function
        
        Public Sub Setsupp_paymode_UniIdNull()
            ' This clears supp_paymode_UniId only. paymode_UniId, which has its own property,
            ' keeps whatever it holds.
            Me(Me.tableisvBookkeeping_Supplier.supp_paymode_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_curr_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Supplier.supp_curr_UniIdColumn)
        End Function
        
        Public Sub Setsupp_curr_UniIdNull()
            ' This clears supp_curr_UniId without touching country_curr_UniId or either of the
            ' currency rate columns.
            Me(Me.tableisvBookkeeping_Supplier.supp_curr_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_office_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Supplier.supp_office_UniIdColumn)
        End Function
        
        Public Sub Setsupp_office_UniIdNull()
            ' The office id column is emptied without touching office_TechId, which is a separate
            ' Integer column.
            Me(Me.tableisvBookkeeping_Supplier.supp_office_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_client_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Supplier.supp_client_UniIdColumn)
        End Function
        
        Public Sub Setsupp_client_UniIdNull()
            ' Clearing the client link leaves the client_ columns such as client_ContactName as
            ' they are. Those columns are not emptied by this call.
            Me(Me.tableisvBookkeeping_Supplier.supp_client_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_res_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Supplier.supp_res_TechIdColumn)
        End Function
        
        Public Sub Setsupp_res_TechIdNull()
            ' Only the reservation link column is emptied here. suppdet_ReservationNumber remains
            ' as stored.
            Me(Me.tableisvBookkeeping_Supplier.supp_res_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clearing the storno link empties only this column. supp_StornoDate is a separate column
        ''' and keeps its value unless it is cleared as well.
        ''' </summary>
        Public Function Issupp_supp_UniId_StornoNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Supplier.supp_supp_UniId_StornoColumn)
        End Function
        
        Public Sub Setsupp_supp_UniId_StornoNull()
            Me(Me.tableisvBookkeeping_Supplier.supp_supp_UniId_StornoColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_PostCodeNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Supplier.supp_PostCodeColumn)
        End Function
        
        Public Sub Setsupp_PostCodeNull()
            ' Post code, city and address are three separate columns. Blanking a whole address
            ' takes Setsupp_PostCodeNull, Setsupp_CityNull and Setsupp_AddressNull together.
            Me(Me.tableisvBookkeeping_Supplier.supp_PostCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_CityNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Supplier.supp_CityColumn)
        End Function
        
        Public Sub Setsupp_CityNull()
            ' Clearing the city leaves the post code and the address lines in place.
            Me(Me.tableisvBookkeeping_Supplier.supp_CityColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_AddressNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Supplier.supp_AddressColumn)
        End Function
        
        Public Sub Setsupp_AddressNull()
            ' This empties the address line only. The post code and city checks stay False if
            ' those columns still hold values.
            Me(Me.tableisvBookkeeping_Supplier.supp_AddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_country_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Supplier.supp_country_UniIdColumn)
        End Function
        
        Public Sub Setsupp_country_UniIdNull()
            ' Clearing supp_country_UniId does not empty country_UniId or any other country_
            ' column.
            Me(Me.tableisvBookkeeping_Supplier.supp_country_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clearing the fulfilment date leaves supp_CurrRateFulFill untouched; the date and its
        ''' rate are cleared one column at a time.
        ''' </summary>
        Public Function Issupp_FulFilmentDateNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Supplier.supp_FulFilmentDateColumn)
        End Function
        
        Public Sub Setsupp_FulFilmentDateNull()
            Me(Me.tableisvBookkeeping_Supplier.supp_FulFilmentDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clearing the payment date likewise leaves supp_CurrRatePayment in place.
        ''' </summary>
        Public Function Issupp_PaymentDateNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Supplier.supp_PaymentDateColumn)
        End Function
        
        Public Sub Setsupp_PaymentDateNull()
            Me(Me.tableisvBookkeeping_Supplier.supp_PaymentDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The price and its HUF counterpart are separate columns. Clearing one does not clear or
        ''' recompute the other.
        ''' </summary>
        Public Function Issupp_PriceNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Supplier.supp_PriceColumn)
        End Function
        
        Public Sub Setsupp_PriceNull()
            Me(Me.tableisvBookkeeping_Supplier.supp_PriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_PriceHUFNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Supplier.supp_PriceHUFColumn)
        End Function
        
        Public Sub Setsupp_PriceHUFNull()
            Me(Me.tableisvBookkeeping_Supplier.supp_PriceHUFColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' An emptied rate does not empty supp_PriceHUF, so a HUF amount can remain while its rate
        ''' reads as null.
        ''' </summary>
        Public Function Issupp_CurrRateFulFillNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Supplier.supp_CurrRateFulFillColumn)
        End Function
        
        Public Sub Setsupp_CurrRateFulFillNull()
            Me(Me.tableisvBookkeeping_Supplier.supp_CurrRateFulFillColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_CurrRatePaymentNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Supplier.supp_CurrRatePaymentColumn)
        End Function
        
        Public Sub Setsupp_CurrRatePaymentNull()
            ' The payment rate is cleared on its own. supp_PaymentDate and supp_PriceHUF keep
            ' their values.
            Me(Me.tableisvBookkeeping_Supplier.supp_CurrRatePaymentColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_CommentHeaderNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Supplier.supp_CommentHeaderColumn)
        End Function
        
        Public Sub Setsupp_CommentHeaderNull()
            ' The header comment is separate from suppdet_Comment, and clearing one leaves the
            ' other.
            Me(Me.tableisvBookkeeping_Supplier.supp_CommentHeaderColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_PackageNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Supplier.supp_PackageColumn)
        End Function
        
        Public Sub Setsupp_PackageNull()
            ' Only the package column is emptied here, and no other supp_ value depends on it
            ' within these helpers.
            Me(Me.tableisvBookkeeping_Supplier.supp_PackageColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clearing the storno date does not touch supp_supp_UniId_Storno; each storno column has
        ''' to be cleared on its own.
        ''' </summary>
        Public Function Issupp_StornoDateNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Supplier.supp_StornoDateColumn)
        End Function
        
        Public Sub Setsupp_StornoDateNull()
            Me(Me.tableisvBookkeeping_Supplier.supp_StornoDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The header-level delivered flag is separate from client_Delivered, and clearing it here
        ''' leaves the client flag as stored.
        ''' </summary>
        Public Function Issupp_DeliveredNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Supplier.supp_DeliveredColumn)
        End Function
        
        Public Sub Setsupp_DeliveredNull()
            Me(Me.tableisvBookkeeping_Supplier.supp_DeliveredColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_DeliveredDateNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Supplier.supp_DeliveredDateColumn)
        End Function
        
        Public Sub Setsupp_DeliveredDateNull()
            ' The delivered date is a separate column from supp_Delivered. Clearing the flag
            ' leaves the date in place, and clearing the date leaves the flag.
            Me(Me.tableisvBookkeeping_Supplier.supp_DeliveredDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_PositionNumberNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Supplier.supp_PositionNumberColumn)
        End Function
        
        Public Sub Setsupp_PositionNumberNull()
            ' supp_PositionNumber and suppdet_PositionNumber are different columns. This helper
            ' empties only the supp_ one.
            Me(Me.tableisvBookkeeping_Supplier.supp_PositionNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The VAT-closed flag and supp_VATDate are cleared independently, so one can be null while
        ''' the other still holds a value.
        ''' </summary>
        Public Function Issupp_VATClosedNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Supplier.supp_VATClosedColumn)
        End Function
        
        Public Sub Setsupp_VATClosedNull()
            Me(Me.tableisvBookkeeping_Supplier.supp_VATClosedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_VATDateNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Supplier.supp_VATDateColumn)
        End Function
        
        Public Sub Setsupp_VATDateNull()
            Me(Me.tableisvBookkeeping_Supplier.supp_VATDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_pretence_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Supplier.supp_pretence_UniIdColumn)
        End Function
        
        Public Sub Setsupp_pretence_UniIdNull()
            ' Only the pretence id column is emptied by this helper.
            Me(Me.tableisvBookkeeping_Supplier.supp_pretence_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_DetailedNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Supplier.supp_DetailedColumn)
        End Function
        
        Public Sub Setsupp_DetailedNull()
            ' Clearing the detailed flag leaves the suppdet_ columns of the row unchanged.
            Me(Me.tableisvBookkeeping_Supplier.supp_DetailedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_VAT_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Supplier.supp_VAT_UniIdColumn)
        End Function
        
        Public Sub Setsupp_VAT_UniIdNull()
            ' This empties supp_VAT_UniId only. suppdet_VAT_UniId, AFAKulcs and AfaAzon keep what
            ' they hold.
            Me(Me.tableisvBookkeeping_Supplier.supp_VAT_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clearing the VAT amount leaves supp_NetPrice and supp_VAT_UniId as they were; no total
        ''' in this row is adjusted.
        ''' </summary>
        Public Function Issupp_VATPriceNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Supplier.supp_VATPriceColumn)
        End Function
        
        Public Sub Setsupp_VATPriceNull()
            Me(Me.tableisvBookkeeping_Supplier.supp_VATPriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Issupp_NetPriceNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Supplier.supp_NetPriceColumn)
        End Function
        
        Public Sub Setsupp_NetPriceNull()
            ' Clearing supp_NetPrice does not clear suppdet_NetPrice, and it does not recompute
            ' supp_Price or supp_VATPrice.
            Me(Me.tableisvBookkeeping_Supplier.supp_NetPriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Like every Set..Null helper, this one changes a single column and raises the usual
        ''' column change events for it.
        ''' </summary>
        Public Function Issupp_confirmed_user_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Supplier.supp_confirmed_user_TechIdColumn)
        End Function
        
        Public Sub Setsupp_confirmed_user_TechIdNull()
            ' If a ColumnChanging handler throws during this write, the exception reaches the
            ' caller and the column is not emptied.
            Me(Me.tableisvBookkeeping_Supplier.supp_confirmed_user_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
