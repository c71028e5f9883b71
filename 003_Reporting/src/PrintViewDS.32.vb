' Exposes one data row as strongly typed properties, each bound to one DataColumn taken from the
' table object held in tableisvCashReceipt. Every getter reads the boxed cell through the DataRow
' indexer and converts it with CType to the property's type. Every setter writes back through the
' same indexer, so DataRow type checks, column change events and RowState tracking all apply.
' Columns prefixed user_ and cashrec_ sit side by side in the same row. All but two getters turn a
' DBNull cell into a StrongTypingException, so a caller that may meet missing values must test the
' column with DataRow.IsNull before reading.
Partial Public Class PrintViewDS
    Inherits DataSet

    Partial Public Class isvCashReceiptRow
        Inherits DataRow

        ''' <summary>
        ''' Integer column. The getter indexes the row by the DataColumn object rather than by name,
        ''' so no name lookup happens. It then unboxes the Object with CType; a DBNull cell cannot
        ''' become an Integer and fails with InvalidCastException.
        ''' </summary>
        Public Property user_changeoffice_TechId() As Integer
            Get
                ' The Try exists only to translate the failed conversion. Without it, callers
                ' would see a bare InvalidCastException instead of the StrongTypingException used
                ' across these accessors.
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.user_changeoffice_TechIdColumn),Integer)
                Catch e As InvalidCastException
                    ' The caught exception is passed as the inner exception, so the original
                    ' conversion failure and its stack stay available to whoever handles this one.
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' The parameter is a non-nullable Integer, so this setter can never store DBNull;
                ' clearing the cell needs the untyped indexer with DBNull.Value. On an Unchanged
                ' row that is not inside BeginEdit, the write moves RowState to Modified.
                Me(Me.tableisvCashReceipt.user_changeoffice_TechIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Date is a value type, so a missing value cannot come back as Nothing; it shows up only
        ''' as the StrongTypingException below. Example: a cell holding a DateTime returns that same
        ''' instant, while a DBNull cell throws.
        ''' </summary>
        Public Property user_ChangeDateTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.user_ChangeDateToColumn),Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' In VB, assigning Nothing to a Date passes Date.MinValue, which is stored as a
                ' real value and not as DBNull.
                Me(Me.tableisvCashReceipt.user_ChangeDateToColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Read and written independently of user_ChangeDateTo. These accessors never check that
        ''' this date is earlier than or equal to that one.
        ''' </summary>
        Public Property user_ChangeDateFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.user_ChangeDateFromColumn),Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.user_ChangeDateFromColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Byte() is a reference type, but CType still cannot turn DBNull.Value into an array. A
        ''' null cell therefore throws here rather than returning Nothing.
        ''' </summary>
        Public Property user_Login() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.user_LoginColumn),Byte())
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' The array is handed to the indexer as given. Its length and contents are not
                ' checked at this level, only that the column accepts a Byte() value.
                Me(Me.tableisvCashReceipt.user_LoginColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Works exactly like user_Login: a binary column read as Byte(), with DBNull raising
        ''' StrongTypingException.
        ''' </summary>
        Public Property user_Password() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.user_PasswordColumn),Byte())
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.user_PasswordColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' String column. An empty string is a stored value and is returned normally. Only a DBNull
        ''' cell makes CType fail and reach the Catch, so "" and missing are distinguishable.
        ''' </summary>
        Public Property user_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.user_NameColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.user_NameColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Same String pattern as user_Name. Any nullability comes only from the column definition,
        ''' not from this property.
        ''' </summary>
        Public Property user_Nick() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.user_NickColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.user_NickColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean column. CType from Object unboxes the stored Boolean. Because Boolean has no
        ''' third state, a DBNull cell cannot map to False and throws instead.
        ''' </summary>
        Public Property user_Active() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.user_ActiveColumn),Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.user_ActiveColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' String column read through the shared conversion. A DBNull cell throws rather than
        ''' yielding Nothing or an empty string.
        ''' </summary>
        Public Property user_Code() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.user_CodeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.user_CodeColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Same String accessor pattern. Whatever is stored is returned unchanged, without trimming
        ''' or case changes.
        ''' </summary>
        Public Property user_Activity() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.user_ActivityColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.user_ActivityColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Date column. Only the stored value is returned; nothing here derives an age or compares
        ''' it with other dates in the row.
        ''' </summary>
        Public Property user_DateOfBirth() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.user_DateOfBirthColumn),Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.user_DateOfBirthColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' String column following the same read-convert-or-throw path.
        ''' </summary>
        Public Property user_BirthPlace() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.user_BirthPlaceColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.user_BirthPlaceColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' String column. A DBNull cell raises StrongTypingException, so test it with IsNull first
        ''' when the value may be absent.
        ''' </summary>
        Public Property user_MotherName() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.user_MotherNameColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.user_MotherNameColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Same pattern as user_MotherName. Each of these String columns is independent, and a null
        ''' in one does not affect reading another.
        ''' </summary>
        Public Property user_MaidenName() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.user_MaidenNameColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.user_MaidenNameColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' String column. The text is stored and returned as is, with no format or length check in
        ''' this accessor.
        ''' </summary>
        Public Property user_IDCardNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.user_IDCardNumberColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.user_IDCardNumberColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' String column read and written without any validation beyond the column's own type and
        ''' constraints.
        ''' </summary>
        Public Property user_TAJNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.user_TAJNumberColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.user_TAJNumberColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Same String accessor. Any format rules for the stored text would have to be enforced by
        ''' the column or its caller.
        ''' </summary>
        Public Property user_TaxNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.user_TaxNumberColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.user_TaxNumberColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' String column following the shared pattern.
        ''' </summary>
        Public Property user_PensionOrg() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.user_PensionOrgColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.user_PensionOrgColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' String column. It is not linked to user_PensionOrg by these accessors, so either can be
        ''' set or null on its own.
        ''' </summary>
        Public Property user_PensionNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.user_PensionNumberColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.user_PensionNumberColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Date column. It is stored apart from user_DateOfLeave, and no ordering between the two
        ''' is checked here.
        ''' </summary>
        Public Property user_DateOfJoin() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.user_DateOfJoinColumn),Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.user_DateOfJoinColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Date column. A row with no leave date holds DBNull, and reading this property on such a
        ''' row throws StrongTypingException.
        ''' </summary>
        Public Property user_DateOfLeave() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.user_DateOfLeaveColumn),Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.user_DateOfLeaveColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Byte column, range 0 to 255. Example: a stored 255 reads back as 255, while a caller
        ''' doing CByte(300) gets an OverflowException before this setter is even reached.
        ''' </summary>
        Public Property user_Holidays() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.user_HolidaysColumn),Byte)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' Any arithmetic on this value in calling code must stay within 0 to 255, or the
                ' conversion to Byte fails before the write.
                Me(Me.tableisvCashReceipt.user_HolidaysColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' String column. The stored text is returned as is and is not parsed or checked against
        ''' known culture names.
        ''' </summary>
        Public Property user_Locale() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.user_LocaleColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.user_LocaleColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean column using the same unbox-or-throw getter as user_Active.
        ''' </summary>
        Public Property user_Organizer() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.user_OrganizerColumn),Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.user_OrganizerColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' String column following the shared pattern.
        ''' </summary>
        Public Property user_Division() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.user_DivisionColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.user_DivisionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Date column holding a full date and time. The time part is kept as stored, since CType
        ''' to Date does not truncate it.
        ''' </summary>
        Public Property user_RelnotesTimestamp() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.user_RelnotesTimestampColumn),Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.user_RelnotesTimestampColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean column. As with every Boolean here, DBNull is reported as an exception rather
        ''' than treated as False.
        ''' </summary>
        Public Property user_AllOffice() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.user_AllOfficeColumn),Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.user_AllOfficeColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Unlike most getters, this one has no Try. A DBNull cell therefore surfaces as the raw
        ''' InvalidCastException from CType, and a caller catching only StrongTypingException will
        ''' not catch it.
        ''' </summary>
        Public Property user_WorkTimeOnly() As Boolean
            Get
                Return CType(Me(Me.tableisvCashReceipt.user_WorkTimeOnlyColumn),Boolean)
            End Get
            Set
                Me(Me.tableisvCashReceipt.user_WorkTimeOnlyColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Also read without a Try, so a DBNull here raises InvalidCastException directly. The
        ''' setter marks the row Modified like any other column write.
        ''' </summary>
        Public Property cashrec_UniId() As Integer
            Get
                Return CType(Me(Me.tableisvCashReceipt.cashrec_UniIdColumn),Integer)
            End Get
            Set
                Me(Me.tableisvCashReceipt.cashrec_UniIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean column. It is reached through the same table object as the user_ columns, in the
        ''' same row.
        ''' </summary>
        Public Property cashrec_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.cashrec_SysActiveColumn),Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.cashrec_SysActiveColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer column read through the shared conversion. A DBNull cell means no value and
        ''' throws StrongTypingException.
        ''' </summary>
        Public Property cashrec_cashreg_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.cashrec_cashreg_UniIdColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.cashrec_cashreg_UniIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer column. It is separate from user_changeoffice_TechId; the row keeps both values
        ''' without relating them.
        ''' </summary>
        Public Property cashrec_office_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.cashrec_office_TechIdColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.cashrec_office_TechIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer column. Nothing here ties it to any user_ column, so any match between them
        ''' comes from how the row was filled.
        ''' </summary>
        Public Property cashrec_user_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.cashrec_user_TechIdColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.cashrec_user_TechIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer column following the shared pattern.
        ''' </summary>
        Public Property cashrec_res_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.cashrec_res_TechIdColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.cashrec_res_TechIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer column. When the cell is DBNull the getter throws, so use IsNull to tell a
        ''' missing value from zero.
        ''' </summary>
        Public Property cashrec_inv_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.cashrec_inv_UniIdColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.cashrec_inv_UniIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer column, independent of cashrec_inv_UniId. Both can hold values at once as far as
        ''' these accessors are concerned.
        ''' </summary>
        Public Property cashrec_supp_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.cashrec_supp_UniIdColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.cashrec_supp_UniIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer column with the same read-convert-or-throw getter.
        ''' </summary>
        Public Property cashrec_insinv_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.cashrec_insinv_UniIdColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.cashrec_insinv_UniIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer column following the shared pattern.
        ''' </summary>
        Public Property cashrec_tokentype_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.cashrec_tokentype_TechIdColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.cashrec_tokentype_TechIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' String column. A value such as "00012" keeps its leading zeros, because it is not
        ''' converted to a number.
        ''' </summary>
        Public Property cashrec_Number() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.cashrec_NumberColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.cashrec_NumberColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Date column holding a DateTime. It is returned as stored, without time-zone conversion.
        ''' </summary>
        Public Property cashrec_Date() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.cashrec_DateColumn),Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.cashrec_DateColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' String column, separate from user_Name in the same row.
        ''' </summary>
        Public Property cashrec_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.cashrec_NameColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.cashrec_NameColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer column following the shared pattern.
        ''' </summary>
        Public Property cashrec_curr_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.cashrec_curr_UniIdColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.cashrec_curr_UniIdColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal column. CType to Decimal keeps exact base-10 values, so a stored 1234.50 reads
        ''' back as 1234.50 with no binary rounding.
        ''' </summary>
        Public Property cashrec_PriceSum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.cashrec_PriceSumColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.cashrec_PriceSumColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal column stored apart from cashrec_PriceSum. Any difference or balance between
        ''' them must be computed by the caller.
        ''' </summary>
        Public Property cashrec_PricePayed() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.cashrec_PricePayedColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.cashrec_PricePayedColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal column. It is not derived from the other price columns here; each is read and
        ''' written on its own.
        ''' </summary>
        Public Property cashrec_PriceBase() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.cashrec_PriceBaseColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.cashrec_PriceBaseColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal column, also stored independently. The row does not compute it from
        ''' cashrec_PriceSum, so keeping the two consistent is up to whoever fills the row.
        ''' </summary>
        Public Property cashrec_PriceSumHUF() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.cashrec_PriceSumHUFColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.cashrec_PriceSumHUFColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' First of three parallel String columns. Each is read and written on its own, and a
        ''' DBNull in one does not stop reading the others.
        ''' </summary>
        Public Property cashrec_Item1() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.cashrec_Item1Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.cashrec_Item1Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Second of the three String columns, with the same read-convert-or-throw getter.
        ''' </summary>
        Public Property cashrec_Item2() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.cashrec_Item2Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.cashrec_Item2Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Third String column. Like Item1 and Item2, a DBNull cell throws StrongTypingException
        ''' instead of returning an empty string.
        ''' </summary>
        Public Property cashrec_Item3() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvCashReceipt.cashrec_Item3Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvCashReceipt.cashrec_Item3Column) = value
            End Set
        End Property

    End Class

End Class
