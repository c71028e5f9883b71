Partial Public Class PrintViewDS
    Inherits DataSet
    
    Partial Public Class isvInvoiceRow
        Inherits DataRow
        
        ''' <summary>
        ''' Like every property in this row, res_Adult keeps no value of its own. It reads and
        ''' writes the cell through the DataRow indexer, using the column object held in
        ''' tableisvInvoice. Outside an edit it reflects the row's current version; between
        ''' BeginEdit and EndEdit it reflects the proposed version.
        ''' </summary>
        Public Property res_Adult() As Byte
            Get
                ' Only InvalidCastException is caught here. Any other failure from the indexer
                ' passes through unchanged to the caller, such as DeletedRowInaccessibleException
                ' when the row has been deleted.
                Try 
                    ' Passenger counts are Byte, so only 0 to 255 fit. A stored value outside that
                    ' range fails with OverflowException, which this Try does not catch, so it
                    ' reaches the caller unwrapped rather than as StrongTypingException.
                    Return CType(Me(Me.tableisvInvoice.res_AdultColumn),Byte)
                Catch e As InvalidCastException
                    ' Casting a DBNull cell raises InvalidCastException, and it is rethrown here
                    ' as StrongTypingException with the original kept as InnerException. Every
                    ' getter in this row follows the same pattern, so a column that may hold
                    ' DBNull has to be checked with IsNull before it is read.
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing through the indexer raises the table's ColumnChanging and ColumnChanged
                ' events and moves an Unchanged row to Modified. The column's DataType and
                ' AllowDBNull settings are enforced at this point, not in the property.
                Me(Me.tableisvInvoice.res_AdultColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The setter parameter is a Byte, so anything written through res_Child is already within
        ''' 0 to 255. For example, res_Child = 2 hands a boxed Byte 2 to the column, which then
        ''' converts it to its own DataType.
        ''' </summary>
        Public Property res_Child() As Byte
            Get
                Try 
                    ' The VB CType on an Object goes through the runtime conversion helpers, so a
                    ' cell holding another numeric type is converted rather than rejected. A
                    ' Double 2.5 reads as 2 and 3.5 reads as 4, because a halfway value rounds to
                    ' the even number.
                    Return CType(Me(Me.tableisvInvoice.res_ChildColumn),Byte)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' If BeginEdit is active, this write lands in the proposed version only. EndEdit
                ' commits it and CancelEdit throws it away, so the cell keeps its earlier value.
                Me(Me.tableisvInvoice.res_ChildColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' res_Infant follows the same Byte rules as res_Adult and res_Child. The three counts are
        ''' separate cells, and nothing in this row checks them against each other or totals them.
        ''' </summary>
        Public Property res_Infant() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoice.res_InfantColumn),Byte)
                Catch e As InvalidCastException
                    ' The message always says DBNull. When the cell held a non-null value that
                    ' simply could not be converted, the wrapped InnerException is what tells the
                    ' two cases apart.
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' ColumnChanging is raised before the value is stored, so a handler that throws
                ' there stops the write and the cell keeps its old value.
                Me(Me.tableisvInvoice.res_InfantColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A cell holding a non-string value is turned into text by the VB conversion instead of
        ''' failing. For example, an Integer 5 reads back as "5".
        ''' </summary>
        Public Property res_Comment() As String
            Get
                Try 
                    ' A string cell holding DBNull does not come back as Nothing or as an empty
                    ' string; the cast throws instead. Text that may be blank therefore has to be
                    ' stored as a string value, not DBNull, to be readable through this property.
                    Return CType(Me(Me.tableisvInvoice.res_CommentColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' When the column has a MaxLength and the new text is longer, the DataRow rejects
                ' the write with ArgumentException and the old text stays in the cell.
                Me(Me.tableisvInvoice.res_CommentColumn) = value
            End Set
        End Property
        
        Public Property res_Price() As Decimal
            Get
                Try 
                    ' Amounts are read as Decimal, so sums of price, margin, brokerage and
                    ' discount carry no binary rounding error. The stored value must convert to
                    ' Decimal or the cast fails with the same StrongTypingException message, even
                    ' when the cell is not DBNull.
                    Return CType(Me(Me.tableisvInvoice.res_PriceColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' The property sets no range, so negative and zero prices are accepted. Any limit
                ' has to come from the column or from the caller.
                Me(Me.tableisvInvoice.res_PriceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' res_Margin, res_Brokerage and res_Discount use the same Decimal read and write as
        ''' res_Price. Each is its own cell and none is derived from another, so changing res_Price
        ''' leaves the other three as they were.
        ''' </summary>
        Public Property res_Margin() As Decimal
            Get
                Try 
                    ' A cell holding an Integer or Double converts to Decimal here. A Double goes
                    ' through the standard conversion, which keeps at most 15 significant digits.
                    Return CType(Me(Me.tableisvInvoice.res_MarginColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoice.res_MarginColumn) = value
            End Set
        End Property
        
        Public Property res_Brokerage() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoice.res_BrokerageColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoice.res_BrokerageColumn) = value
            End Set
        End Property
        
        Public Property res_Discount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoice.res_DiscountColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing 0 stores a real value, not DBNull. Afterwards IsNull on this column
                ' returns False and the getter returns 0 instead of throwing.
                Me(Me.tableisvInvoice.res_DiscountColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' res_ContractPrinted, res_VoucherPrinted, res_OrderFormPrinted, res_TravCondPrinted,
        ''' res_TravelTicketPrinted and res_ConfirmationPrinted each map to their own Boolean cell.
        ''' Setting one of them never changes another.
        ''' </summary>
        Public Property res_ContractPrinted() As Boolean
            Get
                Try 
                    ' A print flag holding DBNull throws rather than reading as False. Callers
                    ' that treat a missing flag as not printed must test the cell with IsNull
                    ' themselves before using this getter.
                    Return CType(Me(Me.tableisvInvoice.res_ContractPrintedColumn),Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing False stores a real False. IsNull on the column then returns False, and
                ' the getter reads False without throwing.
                Me(Me.tableisvInvoice.res_ContractPrintedColumn) = value
            End Set
        End Property
        
        Public Property res_VoucherPrinted() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoice.res_VoucherPrintedColumn),Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoice.res_VoucherPrintedColumn) = value
            End Set
        End Property
        
        Public Property res_OrderFormPrinted() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoice.res_OrderFormPrintedColumn),Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoice.res_OrderFormPrintedColumn) = value
            End Set
        End Property
        
        Public Property res_TravCondPrinted() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoice.res_TravCondPrintedColumn),Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoice.res_TravCondPrintedColumn) = value
            End Set
        End Property
        
        Public Property res_TravelTicketPrinted() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoice.res_TravelTicketPrintedColumn),Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoice.res_TravelTicketPrintedColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The client text properties, res_ClientName through res_ClientMail, share the string
        ''' rules of res_Comment. None of them trims, validates or formats text here, so a value
        ''' comes back exactly as it was written.
        ''' </summary>
        Public Property res_ClientName() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoice.res_ClientNameColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoice.res_ClientNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' res_ClientPostCode is text, not a number, so leading zeros survive. For example, "0123"
        ''' is written and read back as "0123", not as 123.
        ''' </summary>
        Public Property res_ClientPostCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoice.res_ClientPostCodeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoice.res_ClientPostCodeColumn) = value
            End Set
        End Property
        
        Public Property res_ClientCity() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoice.res_ClientCityColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoice.res_ClientCityColumn) = value
            End Set
        End Property
        
        Public Property res_ClientAddress() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoice.res_ClientAddressColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoice.res_ClientAddressColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The property itself looks nothing up: it stores and returns the number only. An id with
        ''' no match anywhere reads back like any other.
        ''' </summary>
        Public Property res_ClientCountry_UniId() As Integer
            Get
                Try 
                    ' Integer identifiers holding DBNull throw instead of reading as 0, so this
                    ' getter never returns 0 for a missing reference.
                    Return CType(Me(Me.tableisvInvoice.res_ClientCountry_UniIdColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoice.res_ClientCountry_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' res_ClientPhone, res_ClientMobile and res_ClientFax are plain strings. Spaces, plus
        ''' signs and leading zeros in a number are kept as written.
        ''' </summary>
        Public Property res_ClientPhone() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoice.res_ClientPhoneColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoice.res_ClientPhoneColumn) = value
            End Set
        End Property
        
        Public Property res_ClientMobile() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoice.res_ClientMobileColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoice.res_ClientMobileColumn) = value
            End Set
        End Property
        
        Public Property res_ClientFax() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoice.res_ClientFaxColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoice.res_ClientFaxColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' No format check is made here, so any text is stored, including text without an @ sign.
        ''' </summary>
        Public Property res_ClientMail() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoice.res_ClientMailColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoice.res_ClientMailColumn) = value
            End Set
        End Property
        
        Public Property res_Program() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoice.res_ProgramColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoice.res_ProgramColumn) = value
            End Set
        End Property
        
        Public Property res_ConfirmationPrinted() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoice.res_ConfirmationPrintedColumn),Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoice.res_ConfirmationPrintedColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' res_SubNumber is a String, so a value such as "007" keeps its leading zeros. Values also
        ''' compare as text, which puts "10" before "9".
        ''' </summary>
        Public Property res_SubNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoice.res_SubNumberColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoice.res_SubNumberColumn) = value
            End Set
        End Property
        
        Public Property res_admin_TechId() As Integer
            Get
                Try 
                    ' Same rule as the other integer keys: DBNull throws and is never turned into
                    ' 0, and a value that does not fit in Integer fails the cast.
                    Return CType(Me(Me.tableisvInvoice.res_admin_TechIdColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' Like the other integer setters, this takes an Integer and passes it straight to
                ' the indexer. No range or existence check is made on the id here.
                Me(Me.tableisvInvoice.res_admin_TechIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' res_orgstatus_UniId is read with the same DBNull and rounding rules as the other integer
        ''' columns. The row does not translate it into any text.
        ''' </summary>
        Public Property res_orgstatus_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoice.res_orgstatus_UniIdColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoice.res_orgstatus_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' res_Several is a plain Boolean cell. Reading it says nothing about res_Adult, res_Child
        ''' or res_Infant, and writing it changes none of them.
        ''' </summary>
        Public Property res_Several() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoice.res_SeveralColumn),Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoice.res_SeveralColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' res_Accomodation is free text under the same string rules as res_Comment.
        ''' </summary>
        Public Property res_Accomodation() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoice.res_AccomodationColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoice.res_AccomodationColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' res_ResellerAgent and res_ResellerConsignee are two separate Boolean cells. Nothing here
        ''' keeps them mutually exclusive, so both can be True at once.
        ''' </summary>
        Public Property res_ResellerAgent() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoice.res_ResellerAgentColumn),Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoice.res_ResellerAgentColumn) = value
            End Set
        End Property
        
        Public Property res_ResellerConsignee() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoice.res_ResellerConsigneeColumn),Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoice.res_ResellerConsigneeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' media_UniId, media_SysActive and media_Name read columns carried in this same row. Their
        ''' values therefore come from this row's own cells and are not fetched through a relation.
        ''' </summary>
        Public Property media_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoice.media_UniIdColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoice.media_UniIdColumn) = value
            End Set
        End Property
        
        Public Property media_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoice.media_SysActiveColumn),Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoice.media_SysActiveColumn) = value
            End Set
        End Property
        
        Public Property media_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoice.media_NameColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoice.media_NameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Media and media_Name are distinct columns with distinct properties, so writing one
        ''' leaves the other unchanged.
        ''' </summary>
        Public Property Media() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoice.MediaColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoice.MediaColumn) = value
            End Set
        End Property
        
        Public Property OsszBe() As Decimal
            Get
                Try 
                    ' OsszBe, OsszKi and Fizetve are read as Decimal like the other amounts, and
                    ' DBNull in any of them throws the same StrongTypingException. A report that
                    ' sums them must test each cell with IsNull first or handle the exception.
                    Return CType(Me(Me.tableisvInvoice.OsszBeColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' Setting OsszBe changes only its own cell. OsszKi and Fizetve are not
                ' recalculated anywhere in this row.
                Me(Me.tableisvInvoice.OsszBeColumn) = value
            End Set
        End Property
        
        Public Property OsszKi() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoice.OsszKiColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoice.OsszKiColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Any difference between these amounts is left to the caller. For example, with OsszBe 100
        ''' and Fizetve 60, the 40 exists only if the caller reads both and subtracts.
        ''' </summary>
        Public Property Fizetve() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvInvoice.FizetveColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvInvoice.FizetveColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unlike the getters, this test never throws on DBNull. It is the way to see whether the
        ''' cell holds DBNull before the value is read.
        ''' </summary>
        Public Function IsVevoNull() As Boolean
            ' During BeginEdit, IsNull reads the proposed value, so its answer matches what the
            ' getters would return at that moment.
            Return Me.IsNull(Me.tableisvInvoice.VevoColumn)
        End Function
        
        Public Sub SetVevoNull()
            ' Assigning DBNull only works if the column allows nulls; with AllowDBNull set to
            ' False it throws NoNullAllowedException. The write marks the row Modified and raises
            ' the column-change events like any other assignment.
            Me(Me.tableisvInvoice.VevoColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' After SetIrodaNull, IsIrodaNull returns True until a non-null value is written to the
        ''' same column through the indexer.
        ''' </summary>
        Public Function IsIrodaNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.IrodaColumn)
        End Function
        
        Public Sub SetIrodaNull()
            Me(Me.tableisvInvoice.IrodaColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isuser_TechIdNull() As Boolean
            ' The user_ columns in this row are handled only through these paired IsNull and
            ' SetNull methods. Each pair touches one column and leaves the others unchanged.
            Return Me.IsNull(Me.tableisvInvoice.user_TechIdColumn)
        End Function
        
        Public Sub Setuser_TechIdNull()
            ' If a relation or unique constraint in the DataSet covers this column, clearing it to
            ' DBNull is checked against that constraint when constraints are enforced, and a
            ' violation surfaces as an exception from this assignment.
            Me(Me.tableisvInvoice.user_TechIdColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' An IsNull test reports DBNull only. A cell holding False or 0 is a value and gives False
        ''' here.
        ''' </summary>
        Public Function Isuser_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.user_SysActiveColumn)
        End Function
        
        Public Sub Setuser_SysActiveNull()
            Me(Me.tableisvInvoice.user_SysActiveColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isuser_office_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.user_office_TechIdColumn)
        End Function
        
        Public Sub Setuser_office_TechIdNull()
            Me(Me.tableisvInvoice.user_office_TechIdColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isuser_changeoffice_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.user_changeoffice_TechIdColumn)
        End Function
        
        Public Sub Setuser_changeoffice_TechIdNull()
            Me(Me.tableisvInvoice.user_changeoffice_TechIdColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' user_ChangeDateTo and user_ChangeDateFrom are cleared independently, so a row can hold
        ''' one date and not the other. Nothing here checks that one date comes before the other.
        ''' </summary>
        Public Function Isuser_ChangeDateToNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.user_ChangeDateToColumn)
        End Function
        
        Public Sub Setuser_ChangeDateToNull()
            ' A date cell has no empty date value besides DBNull, so this is the only way the row
            ' marks the date as absent. A later IsNull check on the same column then returns True.
            Me(Me.tableisvInvoice.user_ChangeDateToColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isuser_ChangeDateFromNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.user_ChangeDateFromColumn)
        End Function
        
        Public Sub Setuser_ChangeDateFromNull()
            Me(Me.tableisvInvoice.user_ChangeDateFromColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' An empty string is a value, not DBNull, so Isuser_LoginNull returns False for "" and
        ''' True only for DBNull.
        ''' </summary>
        Public Function Isuser_LoginNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.user_LoginColumn)
        End Function
        
        Public Sub Setuser_LoginNull()
            Me(Me.tableisvInvoice.user_LoginColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Isuser_PasswordNull says only whether the cell is DBNull. It never reads or compares the
        ''' text itself.
        ''' </summary>
        Public Function Isuser_PasswordNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.user_PasswordColumn)
        End Function
        
        Public Sub Setuser_PasswordNull()
            ' This clears the cell only in the in-memory row. The data source is changed only when
            ' the row is later sent back through an update.
            Me(Me.tableisvInvoice.user_PasswordColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' user_Name and user_Nick are separate cells, so clearing one with its SetNull method
        ''' leaves the other's text in place.
        ''' </summary>
        Public Function Isuser_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.user_NameColumn)
        End Function
        
        Public Sub Setuser_NameNull()
            Me(Me.tableisvInvoice.user_NameColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isuser_NickNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.user_NickColumn)
        End Function
        
        Public Sub Setuser_NickNull()
            Me(Me.tableisvInvoice.user_NickColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isuser_ActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.user_ActiveColumn)
        End Function
        
        Public Sub Setuser_ActiveNull()
            Me(Me.tableisvInvoice.user_ActiveColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isuser_CodeNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.user_CodeColumn)
        End Function
        
        Public Sub Setuser_CodeNull()
            Me(Me.tableisvInvoice.user_CodeColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isuser_ActivityNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.user_ActivityColumn)
        End Function
        
        Public Sub Setuser_ActivityNull()
            Me(Me.tableisvInvoice.user_ActivityColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Setuser_DateOfBirthNull puts no default date in place of the old one. The cell stays
        ''' DBNull until a date is written through the indexer.
        ''' </summary>
        Public Function Isuser_DateOfBirthNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.user_DateOfBirthColumn)
        End Function
        
        Public Sub Setuser_DateOfBirthNull()
            Me(Me.tableisvInvoice.user_DateOfBirthColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isuser_BirthPlaceNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.user_BirthPlaceColumn)
        End Function
        
        Public Sub Setuser_BirthPlaceNull()
            Me(Me.tableisvInvoice.user_BirthPlaceColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isuser_MotherNameNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.user_MotherNameColumn)
        End Function
        
        Public Sub Setuser_MotherNameNull()
            Me(Me.tableisvInvoice.user_MotherNameColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isuser_MaidenNameNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.user_MaidenNameColumn)
        End Function
        
        Public Sub Setuser_MaidenNameNull()
            Me(Me.tableisvInvoice.user_MaidenNameColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The identity-number pairs for user_IDCardNumber, user_TAJNumber and user_TaxNumber
        ''' follow the same rule. Each IsNull answers for its own column, and each SetNull clears
        ''' only that one.
        ''' </summary>
        Public Function Isuser_IDCardNumberNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.user_IDCardNumberColumn)
        End Function
        
        Public Sub Setuser_IDCardNumberNull()
            Me(Me.tableisvInvoice.user_IDCardNumberColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isuser_TAJNumberNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.user_TAJNumberColumn)
        End Function
        
        Public Sub Setuser_TAJNumberNull()
            ' If the row was Unchanged before this call, RejectChanges brings the earlier value
            ' back. AcceptChanges instead makes DBNull the new original value.
            Me(Me.tableisvInvoice.user_TAJNumberColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isuser_TaxNumberNull() As Boolean
            Return Me.IsNull(Me.tableisvInvoice.user_TaxNumberColumn)
        End Function
        
        Public Sub Setuser_TaxNumberNull()
            ' As with every SetNull method here, a failure from a column constraint or from a
            ' ColumnChanging handler leaves the cell holding its previous value.
            Me(Me.tableisvInvoice.user_TaxNumberColumn) = System.Convert.DBNull
        End Sub
    End Class
    
End Class
