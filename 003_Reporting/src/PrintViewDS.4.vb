' Gives typed, per-column access to one row of the isvFlightTicket table inside the PrintViewDS
' DataSet, so callers get String, Integer, Boolean, Decimal or Date values instead of raw Object
' cells. Each property reads and writes its cell through the row indexer, using the DataColumn
' object held by the row's table reference, and then casts the result to the property type. A cell
' holding DBNull cannot be cast, so most getters turn that failure into a StrongTypingException.
' The Is…Null and Set…Null pairs at the end test or clear a cell without casting. A caller reading
' a column that may be empty should call its test first, because the getter throws rather than
' returning a default.
Partial Public Class PrintViewDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class isvFlightTicketRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' curr_Cent works on the same cell as Iscurr_CentNull and Setcurr_CentNull further down.
        ''' Those two are how a caller tests this cell or empties it without going through this
        ''' String-typed property.
        ''' </summary>
        Public Property curr_Cent() As String
            Get
                ' Only the cast is inside the Try. Reading the indexer returns DBNull.Value
                ' without error, and it is converting that DBNull to String that throws.
                Try 
                    ' The lookup uses the DataColumn object kept by the table rather than a column
                    ' name, so no name search happens on each read.
                    Return CType(Me(Me.tableisvFlightTicket.curr_CentColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The original InvalidCastException is kept as the inner exception. Every
                    ' getter in this class uses the same message text, so a caller cannot tell
                    ' from the message which column was empty. Checking Iscurr_CentNull beforehand
                    ' avoids relying on the exception at all.
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing through the indexer raises the table's column-change events. It also
                ' moves an Unchanged row to Modified, while an Added row stays Added, and that
                ' state decides how the change is later treated when the DataSet is saved or
                ' merged.
                Me(Me.tableisvFlightTicket.curr_CentColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' airline_UniId and ft_airlines_UniId are two separate cells in this row. Setting one
        ''' leaves the other as it was, so any agreement between them has to be kept by the caller.
        ''' </summary>
        Public Property airline_UniId() As Integer
            Get
                ' This getter has no Try, unlike the other airline_ getters. A DBNull here
                ' therefore surfaces as a bare InvalidCastException, not a StrongTypingException,
                ' and a handler catching only StrongTypingException will miss it.
                Return CType(Me(Me.tableisvFlightTicket.airline_UniIdColumn),Integer)
            End Get
            Set
                ' This setter does no range check of its own, so values such as 0 or -1 are
                ' accepted. Only constraints defined on the column itself could reject them.
                Me(Me.tableisvFlightTicket.airline_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A Boolean cell effectively has three states here: True, False, or DBNull, and DBNull
        ''' makes this getter throw. To read all three safely, check Isairline_SysActiveNull first
        ''' and only then read the property.
        ''' </summary>
        Public Property airline_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicket.airline_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning True or False replaces a DBNull. A Boolean value cannot carry DBNull,
                ' so putting the cell back to empty is done with Setairline_SysActiveNull instead.
                Me(Me.tableisvFlightTicket.airline_SysActiveColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Isairline_NameNull and Setairline_NameNull below act on this same cell. For example,
        ''' after Setairline_NameNull, Isairline_NameNull returns True and this getter throws
        ''' StrongTypingException until a name is assigned again.
        ''' </summary>
        Public Property airline_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicket.airline_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicket.airline_NameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Isairline_BSPCodeNull at the end of the class tests this cell. Any text that has been
        ''' assigned, even a single character, counts as a value, so the test returns False and this
        ''' getter returns that text unchanged.
        ''' </summary>
        Public Property airline_BSPCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicket.airline_BSPCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicket.airline_BSPCodeColumn) = value
            End Set
        End Property
        
        Public Property airline_QUALARACode() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicket.airline_QUALARACodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicket.airline_QUALARACodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ft_UniId, like airline_UniId, reads without a Try. Code that wraps reads of the ft_
        ''' columns in a StrongTypingException handler will not catch a DBNull failure on this one.
        ''' </summary>
        Public Property ft_UniId() As Integer
            Get
                Return CType(Me(Me.tableisvFlightTicket.ft_UniIdColumn),Integer)
            End Get
            Set
                Me(Me.tableisvFlightTicket.ft_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ft_SysActive, airline_SysActive and paymode_SysActive are three distinct cells. Each is
        ''' read, written and left empty independently of the others.
        ''' </summary>
        Public Property ft_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicket.ft_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicket.ft_SysActiveColumn) = value
            End Set
        End Property
        
        Public Property ft_Type() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicket.ft_TypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicket.ft_TypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ft_airlines_UniId is read inside a Try, whereas airline_UniId is not. An empty cell
        ''' therefore raises a different exception type depending on which of the two a caller
        ''' reads.
        ''' </summary>
        Public Property ft_airlines_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicket.ft_airlines_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicket.ft_airlines_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The Integer getters such as this one cast the boxed cell straight to Integer. A cell
        ''' left at DBNull, for instance on a new row whose column has no default, makes the read
        ''' throw StrongTypingException instead of returning 0.
        ''' </summary>
        Public Property ft_inv_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicket.ft_inv_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicket.ft_inv_UniIdColumn) = value
            End Set
        End Property
        
        Public Property ft_user_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicket.ft_user_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicket.ft_user_TechIdColumn) = value
            End Set
        End Property
        
        Public Property ft_office_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicket.ft_office_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicket.ft_office_TechIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ft_MakeOutDate never returns Date.MinValue or Nothing for an empty cell; it throws. A
        ''' caller therefore cannot detect an unfilled date by comparing against a default value.
        ''' </summary>
        Public Property ft_MakeOutDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicket.ft_MakeOutDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicket.ft_MakeOutDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ft_Number is held as text, so it comes back exactly as stored. For example, 0012 stays
        ''' 0012 and is not shortened to 12 as an Integer column would do.
        ''' </summary>
        Public Property ft_Number() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicket.ft_NumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicket.ft_NumberColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ft_Price is one of the Decimal columns, as are ft_SellPrice, ft_TAX, ft_TAXExtra,
        ''' ft_ComissionPercent and ft_RegistrationFee. Decimal keeps amounts such as 1999.95 exact.
        ''' Each getter only returns its own cell, and no amount in this class is calculated from
        ''' another.
        ''' </summary>
        Public Property ft_Price() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicket.ft_PriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicket.ft_PriceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ft_Discount is Integer while the price columns are Decimal, so it holds whole numbers
        ''' only. An amount such as 199.95 fits exactly in ft_Price, but a caller has to round it
        ''' before it can go into this column.
        ''' </summary>
        Public Property ft_Discount() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicket.ft_DiscountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicket.ft_DiscountColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ft_DiscountPercent is also Integer. A percentage such as 12 is stored as is, but 12.5
        ''' cannot be represented here.
        ''' </summary>
        Public Property ft_DiscountPercent() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicket.ft_DiscountPercentColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicket.ft_DiscountPercentColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ft_SellPrice is a separate cell from ft_Price and ft_Discount. Writing any of the three
        ''' leaves the other two unchanged.
        ''' </summary>
        Public Property ft_SellPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicket.ft_SellPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicket.ft_SellPriceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ft_TAX and ft_TAXExtra are independent Decimal cells. Either one can be DBNull while the
        ''' other holds a value, and each throws on its own when read empty.
        ''' </summary>
        Public Property ft_TAX() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicket.ft_TAXColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicket.ft_TAXColumn) = value
            End Set
        End Property
        
        Public Property ft_TAXExtra() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicket.ft_TAXExtraColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicket.ft_TAXExtraColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Both passenger text columns use the same cast-or-throw read. An empty ft_PassangerName
        ''' does not affect whether ft_PassangerType can be read.
        ''' </summary>
        Public Property ft_PassangerName() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicket.ft_PassangerNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicket.ft_PassangerNameColumn) = value
            End Set
        End Property
        
        Public Property ft_PassangerType() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicket.ft_PassangerTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicket.ft_PassangerTypeColumn) = value
            End Set
        End Property
        
        Public Property ft_Route() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicket.ft_RouteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicket.ft_RouteColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ft_destcountry_UniId and ft_Distance are both Integer. Reading either on a row where it
        ''' is DBNull throws StrongTypingException rather than giving 0.
        ''' </summary>
        Public Property ft_destcountry_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicket.ft_destcountry_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicket.ft_destcountry_UniIdColumn) = value
            End Set
        End Property
        
        Public Property ft_Distance() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicket.ft_DistanceColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicket.ft_DistanceColumn) = value
            End Set
        End Property
        
        Public Property ft_Comment() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicket.ft_CommentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicket.ft_CommentColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ft_ExtraPrice is Integer, unlike the Decimal price columns, so any fractional part has
        ''' to be dropped or rounded by the caller before assignment.
        ''' </summary>
        Public Property ft_ExtraPrice() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicket.ft_ExtraPriceColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicket.ft_ExtraPriceColumn) = value
            End Set
        End Property
        
        Public Property ft_cashrecdet_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicket.ft_cashrecdet_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicket.ft_cashrecdet_TechIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ft_Segments stores a whole count. Like the other Integer setters, it accepts 0 or
        ''' negative values without complaint.
        ''' </summary>
        Public Property ft_Segments() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicket.ft_SegmentsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicket.ft_SegmentsColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ft_ComissionPercent is Decimal whereas ft_DiscountPercent is Integer. For example, 7.5
        ''' can be stored here exactly, while the discount column can only hold 7 or 8.
        ''' </summary>
        Public Property ft_ComissionPercent() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicket.ft_ComissionPercentColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicket.ft_ComissionPercentColumn) = value
            End Set
        End Property
        
        Public Property ft_ImportFile() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicket.ft_ImportFileColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicket.ft_ImportFileColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ft_ImportDate is filled independently of ft_ImportFile. A row can have a file name but a
        ''' DBNull date, and reading the date then throws.
        ''' </summary>
        Public Property ft_ImportDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicket.ft_ImportDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicket.ft_ImportDateColumn) = value
            End Set
        End Property
        
        Public Property ft_curr_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicket.ft_curr_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicket.ft_curr_UniIdColumn) = value
            End Set
        End Property
        
        Public Property ft_qualara_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicket.ft_qualara_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicket.ft_qualara_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ft_paymode_UniId and paymode_UniId are separate cells. This class does not keep them
        ''' equal, so updating one and reading the other can give different numbers.
        ''' </summary>
        Public Property ft_paymode_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicket.ft_paymode_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicket.ft_paymode_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ft_NotInvoice follows the same three-state Boolean rule as the other SysActive flags:
        ''' True, False, or DBNull, where DBNull raises on read.
        ''' </summary>
        Public Property ft_NotInvoice() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicket.ft_NotInvoiceColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicket.ft_NotInvoiceColumn) = value
            End Set
        End Property
        
        Public Property ft_ExchangeType() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicket.ft_ExchangeTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicket.ft_ExchangeTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ft_RegistrationFee is another Decimal amount, read and written on its own with no link
        ''' to the other price cells.
        ''' </summary>
        Public Property ft_RegistrationFee() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicket.ft_RegistrationFeeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicket.ft_RegistrationFeeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' paymode_UniId is read inside a Try, unlike airline_UniId and ft_UniId. An empty cell
        ''' here therefore yields StrongTypingException.
        ''' </summary>
        Public Property paymode_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicket.paymode_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicket.paymode_UniIdColumn) = value
            End Set
        End Property
        
        Public Property paymode_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicket.paymode_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicket.paymode_SysActiveColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' paymode_NameHun, paymode_NameEng, paymode_NameGer and paymode_NameFr are four separate
        ''' String cells. Each can be DBNull on its own, so finding one filled says nothing about
        ''' the others.
        ''' </summary>
        Public Property paymode_NameHun() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicket.paymode_NameHunColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicket.paymode_NameHunColumn) = value
            End Set
        End Property
        
        Public Property paymode_NameEng() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicket.paymode_NameEngColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicket.paymode_NameEngColumn) = value
            End Set
        End Property
        
        Public Property paymode_NameGer() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicket.paymode_NameGerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicket.paymode_NameGerColumn) = value
            End Set
        End Property
        
        Public Property paymode_NameFr() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightTicket.paymode_NameFrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightTicket.paymode_NameFrColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DataRow.IsNull compares the cell with DBNull and performs no cast. It never throws for
        ''' an empty cell, which makes it the safe check to make before any typed read.
        ''' </summary>
        Public Function IsFizetesiModNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicket.FizetesiModColumn)
        End Function
        
        ''' <summary>
        ''' Convert.DBNull is the same object as DBNull.Value. Assigning it goes through the indexer
        ''' like a normal write, so it raises the column-change events and changes RowState just as
        ''' a typed setter would.
        ''' </summary>
        Public Sub SetFizetesiModNull()
            Me(Me.tableisvFlightTicket.FizetesiModColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' IsKiallitvaNull returns True after SetKiallitvaNull has run. It goes back to False once
        ''' any value is written to the column.
        ''' </summary>
        Public Function IsKiallitvaNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicket.KiallitvaColumn)
        End Function
        
        Public Sub SetKiallitvaNull()
            Me(Me.tableisvFlightTicket.KiallitvaColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Iscurr_SysActiveNull is the way to tell an empty curr_SysActive cell apart from False,
        ''' since reading it through a Boolean-typed value would otherwise have to fail.
        ''' </summary>
        Public Function Iscurr_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicket.curr_SysActiveColumn)
        End Function
        
        ''' <summary>
        ''' Once this runs, a Boolean read of curr_SysActive throws until a new value is assigned.
        ''' </summary>
        Public Sub Setcurr_SysActiveNull()
            Me(Me.tableisvFlightTicket.curr_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' curr_Name and curr_LongName are separate cells with separate test and clear methods.
        ''' Clearing one leaves the other untouched.
        ''' </summary>
        Public Function Iscurr_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicket.curr_NameColumn)
        End Function
        
        Public Sub Setcurr_NameNull()
            Me(Me.tableisvFlightTicket.curr_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscurr_LongNameNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicket.curr_LongNameColumn)
        End Function
        
        Public Sub Setcurr_LongNameNull()
            Me(Me.tableisvFlightTicket.curr_LongNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' For example, a caller can write "If Not row.Iscurr_CentNull() Then text =
        ''' row.curr_Cent". Reading curr_Cent without this check on an empty cell throws
        ''' StrongTypingException.
        ''' </summary>
        Public Function Iscurr_CentNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicket.curr_CentColumn)
        End Function
        
        ''' <summary>
        ''' This clears the cell read by the curr_Cent property at the top of the class. From then
        ''' on curr_Cent throws until it is assigned again.
        ''' </summary>
        Public Sub Setcurr_CentNull()
            Me(Me.tableisvFlightTicket.curr_CentColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Isairline_SysActiveNull returns True for an empty cell. In that state the
        ''' airline_SysActive getter raises StrongTypingException instead of returning False.
        ''' </summary>
        Public Function Isairline_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicket.airline_SysActiveColumn)
        End Function
        
        ''' <summary>
        ''' This is the only path in this class that returns airline_SysActive to DBNull, because
        ''' the property setter takes a Boolean.
        ''' </summary>
        Public Sub Setairline_SysActiveNull()
            Me(Me.tableisvFlightTicket.airline_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isairline_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicket.airline_NameColumn)
        End Function
        
        ''' <summary>
        ''' After this runs, airline_Name throws on read, while airline_BSPCode and
        ''' airline_QUALARACode keep whatever values they held.
        ''' </summary>
        Public Sub Setairline_NameNull()
            Me(Me.tableisvFlightTicket.airline_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Isairline_BSPCodeNull tests the cell behind airline_BSPCode. Returning True means a read
        ''' of that property would throw StrongTypingException.
        ''' </summary>
        Public Function Isairline_BSPCodeNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightTicket.airline_BSPCodeColumn)
        End Function
        
    End Class
    
End Class
