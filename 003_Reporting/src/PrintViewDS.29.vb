' Extends the typed data set with a strongly typed row class for the isvFlightsPerPartner table,
' where each column gets either a typed property or a pair of null helpers. Each typed getter
' reads the cell through the row indexer, using the column object held by the owning table, and
' converts it with CType. A failed conversion becomes a StrongTypingException that keeps the
' original error as its inner exception. Setters write through the same indexer, so normal DataRow
' change tracking and column validation apply. The Is...Null and Set...Null pairs test for and
' store DBNull, which no typed getter here can return, so callers check first and read second.
Partial Public Class PrintViewDS
    Inherits DataSet
    
    Partial Public Class isvFlightsPerPartnerRow
        Inherits DataRow
        
        ''' <summary>
        ''' Exposes a binary column as a byte array; a DBNull cell does not come back as Nothing but
        ''' fails the cast and surfaces as StrongTypingException.
        ''' </summary>
        Public Property inv_Report() As Byte()
            Get
                ' Only the read and cast are guarded, so indexer errors other than
                ' InvalidCastException pass through unchanged, for instance
                ' DeletedRowInaccessibleException when the row has been deleted.
                Try 
                    ' The indexer returns the cell's current value as Object; DBNull.Value is not
                    ' a byte array, so CType throws InvalidCastException for a null cell.
                    Return CType(Me(Me.tableisvFlightsPerPartner.inv_ReportColumn),Byte())
                Catch e As InvalidCastException
                    ' The fixed message always names DBNull, and the caught cast error rides along
                    ' as the inner exception for callers that need the underlying cause.
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing through the indexer raises the table's ColumnChanging and ColumnChanged
                ' events and records the change in the row's version tracking, so an Unchanged row
                ' becomes Modified.
                Me(Me.tableisvFlightsPerPartner.inv_ReportColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same byte-array handling as inv_Report: the stored array is handed back as is, and a
        ''' null cell throws instead of yielding Nothing.
        ''' </summary>
        Public Property inv_ts() As Byte()
            Get
                Try 
                    ' Reads the current version of the cell; during a BeginEdit on this row that
                    ' is the proposed value, not the committed one.
                    Return CType(Me(Me.tableisvFlightsPerPartner.inv_tsColumn),Byte())
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' The column may reject the value if its constraints forbid it, for example with
                ' ReadOnlyException on a read-only column once the row belongs to a table.
                Me(Me.tableisvFlightsPerPartner.inv_tsColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A value type cannot represent a missing amount, so a null cell throws instead of reading
        ''' as 0; a cell holding 1500.25 returns 1500.25.
        ''' </summary>
        Public Property inv_AdvanceSum() As Decimal
            Get
                Try 
                    ' CType from Object to Decimal goes through the Visual Basic runtime
                    ' conversion, so a boxed numeric of another type still converts, while DBNull
                    ' raises InvalidCastException.
                    Return CType(Me(Me.tableisvFlightsPerPartner.inv_AdvanceSumColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' The Decimal is boxed and passed to the column, which converts it to the column's
                ' DataType and throws ArgumentException if that conversion fails.
                Me(Me.tableisvFlightsPerPartner.inv_AdvanceSumColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same Decimal handling as inv_AdvanceSum: a stored 12.5 reads back as 12.5, and a DBNull
        ''' cell ends in StrongTypingException, not 0.
        ''' </summary>
        Public Property inv_Discount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightsPerPartner.inv_DiscountColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning here overwrites any DBNull already in the cell; there is no typed way
                ' to write a null through this property.
                Me(Me.tableisvFlightsPerPartner.inv_DiscountColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Because a null cell throws rather than reading as False, False can only come from a
        ''' stored false value and never from a missing one.
        ''' </summary>
        Public Property inv_Exported() As Boolean
            Get
                Try 
                    ' The Visual Basic Boolean conversion also accepts boxed numbers, so a nonzero
                    ' number such as 1 would read as True and 0 as False.
                    Return CType(Me(Me.tableisvFlightsPerPartner.inv_ExportedColumn),Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' Stores the Boolean through the indexer; row events and change tracking fire just
                ' as they do for the other setters.
                Me(Me.tableisvFlightsPerPartner.inv_ExportedColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer read of an identifier column; a null cell throws instead of returning 0, so 0 is
        ''' never a hidden null marker.
        ''' </summary>
        Public Property inv_bankacc_UniId() As Integer
            Get
                Try 
                    ' If the cell held a fractional number, the Visual Basic Integer conversion
                    ' would round half to even, for example 2.5 to 2 and 3.5 to 4.
                    Return CType(Me(Me.tableisvFlightsPerPartner.inv_bankacc_UniIdColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' The Integer is boxed into the cell; column-level constraints such as uniqueness,
                ' if defined on the table, are checked by the table, not by this property.
                Me(Me.tableisvFlightsPerPartner.inv_bankacc_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same Boolean handling as inv_Exported: a true or false cell returns its value, and a
        ''' null cell throws StrongTypingException.
        ''' </summary>
        Public Property inv_Penalty() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightsPerPartner.inv_PenaltyColumn),Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightsPerPartner.inv_PenaltyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date is a value type, so a null cell has no sentinel such as Date.MinValue here; the
        ''' cast fails and the getter throws.
        ''' </summary>
        Public Property inv_CreditedDate() As Date
            Get
                Try 
                    ' DBNull cannot convert to Date, so the InvalidCastException raised here is
                    ' what the Catch below turns into the typed exception.
                    Return CType(Me(Me.tableisvFlightsPerPartner.inv_CreditedDateColumn),Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightsPerPartner.inv_CreditedDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' In Visual Basic, CType of DBNull to String throws rather than returning Nothing, so an
        ''' empty cell "" returns "" while a null cell throws; the two cases stay distinct.
        ''' </summary>
        Public Property curr_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightsPerPartner.curr_NameColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' Writes the string into the cell; an empty string is stored as an empty string
                ' and is not turned into DBNull.
                Me(Me.tableisvFlightsPerPartner.curr_NameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same String handling as curr_Name: the getter distinguishes an empty value from a null
        ''' cell by throwing only for the latter.
        ''' </summary>
        Public Property curr_LongName() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightsPerPartner.curr_LongNameColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightsPerPartner.curr_LongNameColumn) = value
            End Set
        End Property
        
        Public Property client_Name() As String
            Get
                Try 
                    ' A null client_Name cell reaches the Catch below through the failed String
                    ' cast, so callers must expect StrongTypingException, not Nothing.
                    Return CType(Me(Me.tableisvFlightsPerPartner.client_NameColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightsPerPartner.client_NameColumn) = value
            End Set
        End Property
        
        Public Property ft_curr_Name() As String
            Get
                Try 
                    ' Reads the ft_curr_Name cell as a String; this is a separate column from
                    ' curr_Name, and the two are never reconciled in this class.
                    Return CType(Me(Me.tableisvFlightsPerPartner.ft_curr_NameColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightsPerPartner.ft_curr_NameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer property with the same contract as inv_bankacc_UniId: a stored 3 returns 3, and
        ''' a null cell throws.
        ''' </summary>
        Public Property TargyHo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightsPerPartner.TargyHoColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightsPerPartner.TargyHoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer property; a missing value raises StrongTypingException instead of reading as 0,
        ''' so sums over many rows need a null check per row.
        ''' </summary>
        Public Property HaviRepBev() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightsPerPartner.HaviRepBevColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightsPerPartner.HaviRepBevColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer property; a stored 45000 reads back as 45000, and a DBNull cell throws
        ''' StrongTypingException.
        ''' </summary>
        Public Property RepjegyAr() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvFlightsPerPartner.RepjegyArColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvFlightsPerPartner.RepjegyArColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DataRow.IsNull checks the row's default version of the cell against DBNull; callers use
        ''' it as the guard before reading the same column through a typed getter.
        ''' </summary>
        Public Function Isft_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightsPerPartner.ft_SysActiveColumn)
        End Function
        
        ''' <summary>
        ''' Convert.DBNull is DBNull.Value; if the column disallows nulls, the row raises
        ''' NoNullAllowedException instead of storing it.
        ''' </summary>
        Public Sub Setft_SysActiveNull()
            Me(Me.tableisvFlightsPerPartner.ft_SysActiveColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True for a DBNull cell and False for any stored value, including an empty string
        ''' or zero.
        ''' </summary>
        Public Function Isft_TypeNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightsPerPartner.ft_TypeColumn)
        End Function
        
        ''' <summary>
        ''' Clears the cell without deleting the row; the row keeps its other values, and its state
        ''' changes as it would for any edit.
        ''' </summary>
        Public Sub Setft_TypeNull()
            Me(Me.tableisvFlightsPerPartner.ft_TypeColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The check reads only the cell's current state and keeps nothing, so it must be repeated
        ''' after any write to the column.
        ''' </summary>
        Public Function Isft_paymode_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightsPerPartner.ft_paymode_UniIdColumn)
        End Function
        
        ''' <summary>
        ''' If this runs inside BeginEdit, the DBNull lives in the proposed version until EndEdit;
        ''' Isft_paymode_UniIdNull already reports True in the meantime.
        ''' </summary>
        Public Sub Setft_paymode_UniIdNull()
            Me(Me.tableisvFlightsPerPartner.ft_paymode_UniIdColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isft_airlines_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightsPerPartner.ft_airlines_UniIdColumn)
        End Function
        
        Public Sub Setft_airlines_UniIdNull()
            Me(Me.tableisvFlightsPerPartner.ft_airlines_UniIdColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Example: after Setft_inv_UniIdNull this returns True, and after storing 42 through the
        ''' indexer it returns False.
        ''' </summary>
        Public Function Isft_inv_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightsPerPartner.ft_inv_UniIdColumn)
        End Function
        
        ''' <summary>
        ''' Writing DBNull goes through the same indexer as the typed setters, so ColumnChanging and
        ''' ColumnChanged fire for a null as well.
        ''' </summary>
        Public Sub Setft_inv_UniIdNull()
            Me(Me.tableisvFlightsPerPartner.ft_inv_UniIdColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isft_user_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightsPerPartner.ft_user_TechIdColumn)
        End Function
        
        Public Sub Setft_user_TechIdNull()
            Me(Me.tableisvFlightsPerPartner.ft_user_TechIdColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Each Is...Null method is independent; the row class holds no state of its own beyond the
        ''' DataRow cells it reads.
        ''' </summary>
        Public Function Isft_office_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightsPerPartner.ft_office_TechIdColumn)
        End Function
        
        Public Sub Setft_office_TechIdNull()
            Me(Me.tableisvFlightsPerPartner.ft_office_TechIdColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isft_bookinguser_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightsPerPartner.ft_bookinguser_TechIdColumn)
        End Function
        
        Public Sub Setft_bookinguser_TechIdNull()
            Me(Me.tableisvFlightsPerPartner.ft_bookinguser_TechIdColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isft_bookingoffice_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightsPerPartner.ft_bookingoffice_TechIdColumn)
        End Function
        
        ''' <summary>
        ''' Only this one cell changes; other columns that refer to the same booking office are not
        ''' cleared with it.
        ''' </summary>
        Public Sub Setft_bookingoffice_TechIdNull()
            Me(Me.tableisvFlightsPerPartner.ft_bookingoffice_TechIdColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isft_class_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightsPerPartner.ft_class_UniIdColumn)
        End Function
        
        Public Sub Setft_class_UniIdNull()
            Me(Me.tableisvFlightsPerPartner.ft_class_UniIdColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isft_curr_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightsPerPartner.ft_curr_UniIdColumn)
        End Function
        
        Public Sub Setft_curr_UniIdNull()
            Me(Me.tableisvFlightsPerPartner.ft_curr_UniIdColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checking null before reading avoids the exception path, which is costlier than a plain
        ''' IsNull test on every row of a large report.
        ''' </summary>
        Public Function Isft_qualara_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightsPerPartner.ft_qualara_UniIdColumn)
        End Function
        
        Public Sub Setft_qualara_UniIdNull()
            Me(Me.tableisvFlightsPerPartner.ft_qualara_UniIdColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isft_cashrecdet_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightsPerPartner.ft_cashrecdet_TechIdColumn)
        End Function
        
        ''' <summary>
        ''' A Set...Null on a deleted row fails inside the indexer, as any write to a deleted row
        ''' does.
        ''' </summary>
        Public Sub Setft_cashrecdet_TechIdNull()
            Me(Me.tableisvFlightsPerPartner.ft_cashrecdet_TechIdColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isft_destcountry_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightsPerPartner.ft_destcountry_UniIdColumn)
        End Function
        
        Public Sub Setft_destcountry_UniIdNull()
            Me(Me.tableisvFlightsPerPartner.ft_destcountry_UniIdColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isft_MakeOutDateNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightsPerPartner.ft_MakeOutDateColumn)
        End Function
        
        Public Sub Setft_MakeOutDateNull()
            Me(Me.tableisvFlightsPerPartner.ft_MakeOutDateColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isft_NumberNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightsPerPartner.ft_NumberColumn)
        End Function
        
        Public Sub Setft_NumberNull()
            Me(Me.tableisvFlightsPerPartner.ft_NumberColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Distinguishes a missing ft_Price from a price of 0: a stored 0 makes this return False.
        ''' </summary>
        Public Function Isft_PriceNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightsPerPartner.ft_PriceColumn)
        End Function
        
        ''' <summary>
        ''' After this call, ft_Price reads as DBNull; RejectChanges on the row would restore the
        ''' previous value if the change has not been accepted.
        ''' </summary>
        Public Sub Setft_PriceNull()
            Me(Me.tableisvFlightsPerPartner.ft_PriceColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isft_DiscountNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightsPerPartner.ft_DiscountColumn)
        End Function
        
        Public Sub Setft_DiscountNull()
            Me(Me.tableisvFlightsPerPartner.ft_DiscountColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isft_DiscountPercentNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightsPerPartner.ft_DiscountPercentColumn)
        End Function
        
        Public Sub Setft_DiscountPercentNull()
            Me(Me.tableisvFlightsPerPartner.ft_DiscountPercentColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A null ft_TAX and a stored tax of 0 are different states here; only the DBNull one
        ''' returns True.
        ''' </summary>
        Public Function Isft_TAXNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightsPerPartner.ft_TAXColumn)
        End Function
        
        Public Sub Setft_TAXNull()
            Me(Me.tableisvFlightsPerPartner.ft_TAXColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isft_TAXExtraNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightsPerPartner.ft_TAXExtraColumn)
        End Function
        
        Public Sub Setft_TAXExtraNull()
            Me(Me.tableisvFlightsPerPartner.ft_TAXExtraColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' An empty passenger name string is a value, not a null, so this returns False for "".
        ''' </summary>
        Public Function Isft_PassangerNameNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightsPerPartner.ft_PassangerNameColumn)
        End Function
        
        Public Sub Setft_PassangerNameNull()
            Me(Me.tableisvFlightsPerPartner.ft_PassangerNameColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isft_PassangerTypeNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightsPerPartner.ft_PassangerTypeColumn)
        End Function
        
        Public Sub Setft_PassangerTypeNull()
            Me(Me.tableisvFlightsPerPartner.ft_PassangerTypeColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isft_RouteNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightsPerPartner.ft_RouteColumn)
        End Function
        
        Public Sub Setft_RouteNull()
            Me(Me.tableisvFlightsPerPartner.ft_RouteColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isft_DistanceNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightsPerPartner.ft_DistanceColumn)
        End Function
        
        Public Sub Setft_DistanceNull()
            Me(Me.tableisvFlightsPerPartner.ft_DistanceColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isft_CommentNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightsPerPartner.ft_CommentColumn)
        End Function
        
        Public Sub Setft_CommentNull()
            Me(Me.tableisvFlightsPerPartner.ft_CommentColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isft_SegmentsNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightsPerPartner.ft_SegmentsColumn)
        End Function
        
        Public Sub Setft_SegmentsNull()
            Me(Me.tableisvFlightsPerPartner.ft_SegmentsColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isft_ImportFileNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightsPerPartner.ft_ImportFileColumn)
        End Function
        
        Public Sub Setft_ImportFileNull()
            Me(Me.tableisvFlightsPerPartner.ft_ImportFileColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isft_ImportDateNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightsPerPartner.ft_ImportDateColumn)
        End Function
        
        Public Sub Setft_ImportDateNull()
            Me(Me.tableisvFlightsPerPartner.ft_ImportDateColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isft_NotInvoiceNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightsPerPartner.ft_NotInvoiceColumn)
        End Function
        
        Public Sub Setft_NotInvoiceNull()
            Me(Me.tableisvFlightsPerPartner.ft_NotInvoiceColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Result follows the row's default version, which during an edit is the proposed value
        ''' rather than the original.
        ''' </summary>
        Public Function Isft_ExchangeTypeNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightsPerPartner.ft_ExchangeTypeColumn)
        End Function
        
        Public Sub Setft_ExchangeTypeNull()
            Me(Me.tableisvFlightsPerPartner.ft_ExchangeTypeColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isft_RegistrationFeeNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightsPerPartner.ft_RegistrationFeeColumn)
        End Function
        
        Public Sub Setft_RegistrationFeeNull()
            Me(Me.tableisvFlightsPerPartner.ft_RegistrationFeeColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isft_DepartureDateNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightsPerPartner.ft_DepartureDateColumn)
        End Function
        
        Public Sub Setft_DepartureDateNull()
            Me(Me.tableisvFlightsPerPartner.ft_DepartureDateColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isft_RecordLocatorNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightsPerPartner.ft_RecordLocatorColumn)
        End Function
        
        Public Sub Setft_RecordLocatorNull()
            Me(Me.tableisvFlightsPerPartner.ft_RecordLocatorColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Like every Is...Null here, this is a pure read and raises no row events.
        ''' </summary>
        Public Function Isft_TransactionNumberNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightsPerPartner.ft_TransactionNumberColumn)
        End Function
        
        Public Sub Setft_TransactionNumberNull()
            Me(Me.tableisvFlightsPerPartner.ft_TransactionNumberColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isft_TourCodeNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightsPerPartner.ft_TourCodeColumn)
        End Function
        
        Public Sub Setft_TourCodeNull()
            Me(Me.tableisvFlightsPerPartner.ft_TourCodeColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isft_ElectronicTicketNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightsPerPartner.ft_ElectronicTicketColumn)
        End Function
        
        Public Sub Setft_ElectronicTicketNull()
            Me(Me.tableisvFlightsPerPartner.ft_ElectronicTicketColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isft_ConnectingNumberNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightsPerPartner.ft_ConnectingNumberColumn)
        End Function
        
        Public Sub Setft_ConnectingNumberNull()
            Me(Me.tableisvFlightsPerPartner.ft_ConnectingNumberColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isft_Discount2Null() As Boolean
            Return Me.IsNull(Me.tableisvFlightsPerPartner.ft_Discount2Column)
        End Function
        
        Public Sub Setft_Discount2Null()
            Me(Me.tableisvFlightsPerPartner.ft_Discount2Column) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A null ft_ManualPricing is neither True nor False; callers must handle it as a third
        ''' state before reading the flag.
        ''' </summary>
        Public Function Isft_ManualPricingNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightsPerPartner.ft_ManualPricingColumn)
        End Function
        
        Public Sub Setft_ManualPricingNull()
            Me(Me.tableisvFlightsPerPartner.ft_ManualPricingColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isft_GlobalFaresNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightsPerPartner.ft_GlobalFaresColumn)
        End Function
        
        Public Sub Setft_GlobalFaresNull()
            Me(Me.tableisvFlightsPerPartner.ft_GlobalFaresColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isft_STPNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightsPerPartner.ft_STPColumn)
        End Function
        
        Public Sub Setft_STPNull()
            Me(Me.tableisvFlightsPerPartner.ft_STPColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isft_ExchangeNumberNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightsPerPartner.ft_ExchangeNumberColumn)
        End Function
        
        Public Sub Setft_ExchangeNumberNull()
            Me(Me.tableisvFlightsPerPartner.ft_ExchangeNumberColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isft_PriceExtraNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightsPerPartner.ft_PriceExtraColumn)
        End Function
        
        Public Sub Setft_PriceExtraNull()
            Me(Me.tableisvFlightsPerPartner.ft_PriceExtraColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isft_HandlingFeeNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightsPerPartner.ft_HandlingFeeColumn)
        End Function
        
        Public Sub Setft_HandlingFeeNull()
            Me(Me.tableisvFlightsPerPartner.ft_HandlingFeeColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isft_FreeTextNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightsPerPartner.ft_FreeTextColumn)
        End Function
        
        Public Sub Setft_FreeTextNull()
            Me(Me.tableisvFlightsPerPartner.ft_FreeTextColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isft_GroupNameNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightsPerPartner.ft_GroupNameColumn)
        End Function
        
        Public Sub Setft_GroupNameNull()
            Me(Me.tableisvFlightsPerPartner.ft_GroupNameColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True only for DBNull; a stored amount of 0 in ft_PriceHUF returns False.
        ''' </summary>
        Public Function Isft_PriceHUFNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightsPerPartner.ft_PriceHUFColumn)
        End Function
        
        Public Sub Setft_PriceHUFNull()
            Me(Me.tableisvFlightsPerPartner.ft_PriceHUFColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isft_client_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightsPerPartner.ft_client_TechIdColumn)
        End Function
        
        Public Sub Setft_client_TechIdNull()
            Me(Me.tableisvFlightsPerPartner.ft_client_TechIdColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The airline_ columns carry their own null checks, separate from the ft_airlines_UniId
        ''' check above, and can be null independently of it.
        ''' </summary>
        Public Function Isairline_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightsPerPartner.airline_UniIdColumn)
        End Function
        
        Public Sub Setairline_UniIdNull()
            Me(Me.tableisvFlightsPerPartner.airline_UniIdColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isairline_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightsPerPartner.airline_SysActiveColumn)
        End Function
        
        Public Sub Setairline_SysActiveNull()
            Me(Me.tableisvFlightsPerPartner.airline_SysActiveColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isairline_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightsPerPartner.airline_NameColumn)
        End Function
        
        Public Sub Setairline_NameNull()
            Me(Me.tableisvFlightsPerPartner.airline_NameColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isairline_BSPCodeNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightsPerPartner.airline_BSPCodeColumn)
        End Function
        
        Public Sub Setairline_BSPCodeNull()
            Me(Me.tableisvFlightsPerPartner.airline_BSPCodeColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isairline_QUALARACodeNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightsPerPartner.airline_QUALARACodeColumn)
        End Function
        
        Public Sub Setairline_QUALARACodeNull()
            Me(Me.tableisvFlightsPerPartner.airline_QUALARACodeColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A missing airline_Important flag reads as True here and is not folded into False.
        ''' </summary>
        Public Function Isairline_ImportantNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightsPerPartner.airline_ImportantColumn)
        End Function
        
        Public Sub Setairline_ImportantNull()
            Me(Me.tableisvFlightsPerPartner.airline_ImportantColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' These inv_ null checks cover identifier columns of the invoice part of the row, next to
        ''' the typed inv_ properties above.
        ''' </summary>
        Public Function Isinv_invtype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightsPerPartner.inv_invtype_UniIdColumn)
        End Function
        
        Public Sub Setinv_invtype_UniIdNull()
            Me(Me.tableisvFlightsPerPartner.inv_invtype_UniIdColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isinv_paymode_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightsPerPartner.inv_paymode_UniIdColumn)
        End Function
        
        Public Sub Setinv_paymode_UniIdNull()
            Me(Me.tableisvFlightsPerPartner.inv_paymode_UniIdColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isinv_curr_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightsPerPartner.inv_curr_UniIdColumn)
        End Function
        
        Public Sub Setinv_curr_UniIdNull()
            Me(Me.tableisvFlightsPerPartner.inv_curr_UniIdColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' As with every pair in this class, test with this method before reading the column, and
        ''' write DBNull through Setinv_office_UniIdNull rather than through Nothing.
        ''' </summary>
        Public Function Isinv_office_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvFlightsPerPartner.inv_office_UniIdColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull.Value into inv_office_UniId; it fails with NoNullAllowedException if the
        ''' column's AllowDBNull is False.
        ''' </summary>
        Public Sub Setinv_office_UniIdNull()
            Me(Me.tableisvFlightsPerPartner.inv_office_UniIdColumn) = System.Convert.DBNull
        End Sub
    End Class
    
End Class
