' Adds strongly typed accessors to the istCenter row of the CashReceiptDS data set, so callers
' read and write center settings as Boolean, Integer, Byte, Date, String and Byte() values instead
' of untyped Object cells. Each property getter indexes the row by a DataColumn taken from the
' owning table, tableistCenter, and converts the cell with CType. When a DBNull cell raises an
' InvalidCastException, the getter turns it into a StrongTypingException that keeps the original
' as its inner exception. Each setter writes straight back through the same indexer, so DataRow's
' own type checks, column constraints, change events and row-state tracking all apply. The
' Iscenter_XNull and Setcenter_XNull pairs test or store DBNull for one column, and callers are
' expected to run the matching null test before reading a property, because a null cell can't be
' read as a value.
Partial Public Class CashReceiptDS
    Inherits DataSet
    
    Partial Public Class istCenterRow
        Inherits DataRow
        
        ''' <summary>
        ''' Reading a null flag throws a StrongTypingException rather than yielding False. Callers
        ''' that want False for an unset flag must check Iscenter_StornoIncNull first and supply
        ''' that default themselves.
        ''' </summary>
        Public Property center_StornoInc() As Boolean
            Get
                Try 
                    ' The cell is fetched by its DataColumn object rather than by its name, so the
                    ' lookup doesn't depend on the column name string. A DBNull in the cell is
                    ' what makes CType raise the InvalidCastException caught below.
                    Return CType(Me(Me.tableistCenter.center_StornoIncColumn),Boolean)
                Catch e As InvalidCastException
                    ' The original InvalidCastException rides along as the inner exception, so its
                    ' detail is still there for logging even though the message text is fixed.
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' The value goes through the DataRow indexer, which checks it against the column's
                ' data type and constraints and raises the table's ColumnChanging and
                ' ColumnChanged events before the cell changes. Passing Nothing stores False,
                ' because Nothing converts to False for a Boolean.
                Me(Me.tableistCenter.center_StornoIncColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Follows the same read rule as center_StornoInc: a null cell throws, so test
        ''' Iscenter_StornoAddNull before reading.
        ''' </summary>
        Public Property center_StornoAdd() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_StornoAddColumn),Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_StornoAddColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date has no null form, so this getter can't report an unset date as some default value.
        ''' It throws instead, and Iscenter_StornoDateFromNull is how a caller sees that no date is
        ''' stored.
        ''' </summary>
        Public Property center_StornoDateFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_StornoDateFromColumn),Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' Passing Nothing here stores the Date default of 1 January of year 1, not DBNull.
                ' Clearing the date takes Setcenter_StornoDateFromNull.
                Me(Me.tableistCenter.center_StornoDateFromColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A Boolean flag with the same null rule as the others: check Iscenter_ProformaNull first
        ''' when the column may be empty.
        ''' </summary>
        Public Property center_Proforma() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_ProformaColumn),Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_ProformaColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reading an empty cell throws instead of treating the flag as off. Code that branches on
        ''' this flag needs Iscenter_CurrencyEnabledNull to handle rows where it was never set.
        ''' </summary>
        Public Property center_CurrencyEnabled() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_CurrencyEnabledColumn),Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_CurrencyEnabledColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same pattern as the other flags: True or False when a value is stored, and
        ''' StrongTypingException for DBNull.
        ''' </summary>
        Public Property center_ReceiptRequired() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_ReceiptRequiredColumn),Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_ReceiptRequiredColumn) = value
            End Set
        End Property
        
        Public Property center_DetailedInvoice() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_DetailedInvoiceColumn),Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_DetailedInvoiceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guard this with Iscenter_ShowPaymentInvoiceNull wherever rows may arrive without the
        ''' column filled.
        ''' </summary>
        Public Property center_ShowPaymentInvoice() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_ShowPaymentInvoiceColumn),Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_ShowPaymentInvoiceColumn) = value
            End Set
        End Property
        
        Public Property center_ShowMite() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_ShowMiteColumn),Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_ShowMiteColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A null cell throws here, so test Iscenter_StornoFullFillTodayNull before using this flag
        ''' in a condition.
        ''' </summary>
        Public Property center_StornoFullFillToday() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_StornoFullFillTodayColumn),Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_StornoFullFillTodayColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Zero is an ordinary stored value here and is distinct from a null cell. Only DBNull
        ''' makes the getter throw, so 0 and "not set" have to be told apart with
        ''' Iscenter_defaultcurrency_UniIdNull.
        ''' </summary>
        Public Property center_defaultcurrency_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_defaultcurrency_UniIdColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' Passing Nothing to this setter stores 0, not DBNull, because Nothing converts to
                ' 0 for an Integer. Setcenter_defaultcurrency_UniIdNull is the way to clear the
                ' cell.
                Me(Me.tableistCenter.center_defaultcurrency_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same Integer rule as center_defaultcurrency_UniId: 0 is a value, DBNull throws, and
        ''' Iscenter_bookkeeper_UniIdNull tells the two apart.
        ''' </summary>
        Public Property center_bookkeeper_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_bookkeeper_UniIdColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_bookkeeper_UniIdColumn) = value
            End Set
        End Property
        
        Public Property center_QUALARAFilePath() As String
            Get
                Try 
                    ' An empty string comes back as is; only DBNull throws. Code that treats a
                    ' blank path as unset must test both Iscenter_QUALARAFilePathNull and the length.
                    Return CType(Me(Me.tableistCenter.center_QUALARAFilePathColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' The text is stored unchanged. If the column has a MaxLength, DataRow rejects a
                ' longer string with an ArgumentException instead of cutting it short.
                Me(Me.tableistCenter.center_QUALARAFilePathColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returned exactly as stored; this accessor does no parsing or format check on the text.
        ''' </summary>
        Public Property center_NUraIP() As String
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_NUraIPColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_NUraIPColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The getter does only a cast to Byte(), so no decoding or length check happens here. A
        ''' null cell throws like the other getters.
        ''' </summary>
        Public Property center_NALogin() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_NALoginColumn),Byte())
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' Whatever byte array is passed is written through the indexer as one cell value;
                ' nothing in this setter checks its length or content.
                Me(Me.tableistCenter.center_NALoginColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same shape as center_NALogin: raw bytes in and out, with no transformation in this
        ''' accessor.
        ''' </summary>
        Public Property center_NAPassword() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_NAPasswordColumn),Byte())
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_NAPasswordColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same shape as the other byte-array properties: a cast on read, a plain indexer write on
        ''' set, and an exception on DBNull.
        ''' </summary>
        Public Property center_MiteNiaSQLLogin() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_MiteNiaSQLLoginColumn),Byte())
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_MiteNiaSQLLoginColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Treated the same as center_MiteNiaSQLLogin; pair it with a null check before reading if
        ''' the column may be empty.
        ''' </summary>
        Public Property center_MiteNiaSQLPassword() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_MiteNiaSQLPasswordColumn),Byte())
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_MiteNiaSQLPasswordColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A null cell throws rather than reading as False, so test it first wherever rows may lack
        ''' this column.
        ''' </summary>
        Public Property center_FinancialClose() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_FinancialCloseColumn),Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_FinancialCloseColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The whole byte content is held in the row cell. Reading it when nothing is stored
        ''' throws, so callers displaying it should test for null first.
        ''' </summary>
        Public Property center_CompanyLogo() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_CompanyLogoColumn),Byte())
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_CompanyLogoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The same Boolean read rule applies: True or False when stored, and an exception for
        ''' DBNull.
        ''' </summary>
        Public Property center_Lock() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_LockColumn),Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_LockColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The Byte type limits each version part to 0 through 255. A caller converting a larger
        ''' number with CByte gets an OverflowException before this setter runs.
        ''' </summary>
        Public Property center_VersionMajor() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_VersionMajorColumn),Byte)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_VersionMajorColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' For example, major 2, minor 14 and build 7 sit in three separate cells; nothing here
        ''' joins them into one version value or compares them.
        ''' </summary>
        Public Property center_VersionMinor() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_VersionMinorColumn),Byte)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_VersionMinorColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each part is read on its own, so one null part throws even when the other two are set.
        ''' </summary>
        Public Property center_VersionBuild() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_VersionBuildColumn),Byte)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_VersionBuildColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' As with center_QUALARAFilePath, the path text is stored and returned unchanged, and no
        ''' existence or format check is made.
        ''' </summary>
        Public Property center_PdfFilesPath() As String
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_PdfFilesPathColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_PdfFilesPathColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Test the matching null function first where the column may be empty, since reading
        ''' DBNull throws here.
        ''' </summary>
        Public Property center_BookKeepingMarkDelivered() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_BookKeepingMarkDeliveredColumn),Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_BookKeepingMarkDeliveredColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This flag follows the same rule: a stored value comes back as is, and DBNull raises
        ''' StrongTypingException.
        ''' </summary>
        Public Property center_UsePartnerBookingCode() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_UsePartnerBookingCodeColumn),Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistCenter.center_UsePartnerBookingCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DataRow.IsNull with the DataColumn is True only when the cell holds DBNull. An empty
        ''' string or a zero counts as not null.
        ''' </summary>
        Public Function Iscenter_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_TechIdColumn)
        End Function
        
        ''' <summary>
        ''' System.Convert.DBNull is the same object as DBNull.Value, and it goes through the
        ''' indexer like any other write. If the column disallows nulls, DataRow refuses the value.
        ''' </summary>
        Public Sub Setcenter_TechIdNull()
            Me(Me.tableistCenter.center_TechIdColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Like every Is…Null function here, this reads the cell without converting it, so it never
        ''' throws the StrongTypingException the typed getters can raise.
        ''' </summary>
        Public Function Iscenter_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_SysActiveColumn)
        End Function
        
        Public Sub Setcenter_SysActiveNull()
            Me(Me.tableistCenter.center_SysActiveColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True for DBNull only; a stored 0 returns False.
        ''' </summary>
        Public Function Iscenter_MiteNia_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_MiteNia_UniIdColumn)
        End Function
        
        Public Sub Setcenter_MiteNia_UniIdNull()
            Me(Me.tableistCenter.center_MiteNia_UniIdColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A blank name that was stored as an empty string still returns False here.
        ''' </summary>
        Public Function Iscenter_NameNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_NameColumn)
        End Function
        
        Public Sub Setcenter_NameNull()
            Me(Me.tableistCenter.center_NameColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_ShortNameNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_ShortNameColumn)
        End Function
        
        Public Sub Setcenter_ShortNameNull()
            Me(Me.tableistCenter.center_ShortNameColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The four address-part pairs from here on each cover one column, so clearing the postcode
        ''' leaves City, Address and Country as they were.
        ''' </summary>
        Public Function Iscenter_PostCodeNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_PostCodeColumn)
        End Function
        
        Public Sub Setcenter_PostCodeNull()
            Me(Me.tableistCenter.center_PostCodeColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_CityNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_CityColumn)
        End Function
        
        Public Sub Setcenter_CityNull()
            Me(Me.tableistCenter.center_CityColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_AddressNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_AddressColumn)
        End Function
        
        Public Sub Setcenter_AddressNull()
            Me(Me.tableistCenter.center_AddressColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_CountryNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_CountryColumn)
        End Function
        
        Public Sub Setcenter_CountryNull()
            Me(Me.tableistCenter.center_CountryColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The billing address columns have their own null state, separate from the plain address
        ''' columns above.
        ''' </summary>
        Public Function Iscenter_BillPostCodeNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_BillPostCodeColumn)
        End Function
        
        Public Sub Setcenter_BillPostCodeNull()
            Me(Me.tableistCenter.center_BillPostCodeColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_BillCityNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_BillCityColumn)
        End Function
        
        Public Sub Setcenter_BillCityNull()
            Me(Me.tableistCenter.center_BillCityColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_BillAddressNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_BillAddressColumn)
        End Function
        
        Public Sub Setcenter_BillAddressNull()
            Me(Me.tableistCenter.center_BillAddressColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The contact columns below each have their own independent pair, so one can be cleared
        ''' without touching the others.
        ''' </summary>
        Public Function Iscenter_TelephoneNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_TelephoneColumn)
        End Function
        
        Public Sub Setcenter_TelephoneNull()
            Me(Me.tableistCenter.center_TelephoneColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_FaxNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_FaxColumn)
        End Function
        
        Public Sub Setcenter_FaxNull()
            Me(Me.tableistCenter.center_FaxColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_EmailNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_EmailColumn)
        End Function
        
        Public Sub Setcenter_EmailNull()
            Me(Me.tableistCenter.center_EmailColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_WebNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_WebColumn)
        End Function
        
        Public Sub Setcenter_WebNull()
            Me(Me.tableistCenter.center_WebColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests only the plain tax number column; center_EUTaxNumber has its own pair below.
        ''' </summary>
        Public Function Iscenter_TaxNumberNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_TaxNumberColumn)
        End Function
        
        Public Sub Setcenter_TaxNumberNull()
            Me(Me.tableistCenter.center_TaxNumberColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_EUTaxNumberNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_EUTaxNumberColumn)
        End Function
        
        Public Sub Setcenter_EUTaxNumberNull()
            Me(Me.tableistCenter.center_EUTaxNumberColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_LicenceNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_LicenceColumn)
        End Function
        
        Public Sub Setcenter_LicenceNull()
            Me(Me.tableistCenter.center_LicenceColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Date columns can't hold a default in place of null, so this test is the way to tell that
        ''' no date was stored.
        ''' </summary>
        Public Function Iscenter_DateNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_DateColumn)
        End Function
        
        Public Sub Setcenter_DateNull()
            Me(Me.tableistCenter.center_DateColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_InvoiceCopyNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_InvoiceCopyColumn)
        End Function
        
        Public Sub Setcenter_InvoiceCopyNull()
            Me(Me.tableistCenter.center_InvoiceCopyColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_InvoiceDeadLineNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_InvoiceDeadLineColumn)
        End Function
        
        Public Sub Setcenter_InvoiceDeadLineNull()
            Me(Me.tableistCenter.center_InvoiceDeadLineColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The fee and profit columns from here to center_StornoFee each carry their own null
        ''' state; a stored 0 is a value, not null.
        ''' </summary>
        Public Function Iscenter_GeneralProfitNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_GeneralProfitColumn)
        End Function
        
        Public Sub Setcenter_GeneralProfitNull()
            Me(Me.tableistCenter.center_GeneralProfitColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_ModifyFeeNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_ModifyFeeColumn)
        End Function
        
        Public Sub Setcenter_ModifyFeeNull()
            Me(Me.tableistCenter.center_ModifyFeeColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_CancelFeeNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_CancelFeeColumn)
        End Function
        
        Public Sub Setcenter_CancelFeeNull()
            Me(Me.tableistCenter.center_CancelFeeColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_StornoFeeNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_StornoFeeColumn)
        End Function
        
        Public Sub Setcenter_StornoFeeNull()
            Me(Me.tableistCenter.center_StornoFeeColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_StornoNoneNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_StornoNoneColumn)
        End Function
        
        Public Sub Setcenter_StornoNoneNull()
            Me(Me.tableistCenter.center_StornoNoneColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Pairs with center_StornoInc above. Call it before reading that property, because the
        ''' getter throws in exactly the case where this returns True.
        ''' </summary>
        Public Function Iscenter_StornoIncNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_StornoIncColumn)
        End Function
        
        ''' <summary>
        ''' After this call center_StornoInc throws on read until a Boolean is stored again through
        ''' its setter.
        ''' </summary>
        Public Sub Setcenter_StornoIncNull()
            Me(Me.tableistCenter.center_StornoIncColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_StornoAddNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_StornoAddColumn)
        End Function
        
        Public Sub Setcenter_StornoAddNull()
            Me(Me.tableistCenter.center_StornoAddColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True when center_StornoDateFrom would throw on read.
        ''' </summary>
        Public Function Iscenter_StornoDateFromNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_StornoDateFromColumn)
        End Function
        
        ''' <summary>
        ''' This is how the date is cleared, since the Date setter turns Nothing into a real date
        ''' rather than DBNull.
        ''' </summary>
        Public Sub Setcenter_StornoDateFromNull()
            Me(Me.tableistCenter.center_StornoDateFromColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_ProformaNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_ProformaColumn)
        End Function
        
        Public Sub Setcenter_ProformaNull()
            Me(Me.tableistCenter.center_ProformaColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guards center_CurrencyEnabled; a False stored value returns False here, the same as True
        ''' does.
        ''' </summary>
        Public Function Iscenter_CurrencyEnabledNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_CurrencyEnabledColumn)
        End Function
        
        Public Sub Setcenter_CurrencyEnabledNull()
            Me(Me.tableistCenter.center_CurrencyEnabledColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_ReceiptRequiredNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_ReceiptRequiredColumn)
        End Function
        
        Public Sub Setcenter_ReceiptRequiredNull()
            Me(Me.tableistCenter.center_ReceiptRequiredColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_DetailedInvoiceNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_DetailedInvoiceColumn)
        End Function
        
        Public Sub Setcenter_DetailedInvoiceNull()
            Me(Me.tableistCenter.center_DetailedInvoiceColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_ShowPaymentInvoiceNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_ShowPaymentInvoiceColumn)
        End Function
        
        Public Sub Setcenter_ShowPaymentInvoiceNull()
            Me(Me.tableistCenter.center_ShowPaymentInvoiceColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_ShowMiteNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_ShowMiteColumn)
        End Function
        
        Public Sub Setcenter_ShowMiteNull()
            Me(Me.tableistCenter.center_ShowMiteColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guards center_StornoFullFillToday. Only DBNull counts, so a stored False is not null.
        ''' </summary>
        Public Function Iscenter_StornoFullFillTodayNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_StornoFullFillTodayColumn)
        End Function
        
        Public Sub Setcenter_StornoFullFillTodayNull()
            Me(Me.tableistCenter.center_StornoFullFillTodayColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Calling Setcenter_defaultcurrency_UniIdNull makes this return True, while setting the
        ''' property to 0 makes it return False, since only DBNull counts.
        ''' </summary>
        Public Function Iscenter_defaultcurrency_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_defaultcurrency_UniIdColumn)
        End Function
        
        ''' <summary>
        ''' Use this rather than assigning Nothing to the property, which would store 0.
        ''' </summary>
        Public Sub Setcenter_defaultcurrency_UniIdNull()
            Me(Me.tableistCenter.center_defaultcurrency_UniIdColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Same Integer rule as the default currency pair: 0 is a stored value, DBNull is not.
        ''' </summary>
        Public Function Iscenter_bookkeeper_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_bookkeeper_UniIdColumn)
        End Function
        
        Public Sub Setcenter_bookkeeper_UniIdNull()
            Me(Me.tableistCenter.center_bookkeeper_UniIdColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_QUALARAFilePathNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_QUALARAFilePathColumn)
        End Function
        
        Public Sub Setcenter_QUALARAFilePathNull()
            Me(Me.tableistCenter.center_QUALARAFilePathColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A stored empty string returns False; only DBNull returns True.
        ''' </summary>
        Public Function Iscenter_NUraIPNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_NUraIPColumn)
        End Function
        
        Public Sub Setcenter_NUraIPNull()
            Me(Me.tableistCenter.center_NUraIPColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Check this before reading center_NALogin; when it returns True, the getter throws.
        ''' </summary>
        Public Function Iscenter_NALoginNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_NALoginColumn)
        End Function
        
        ''' <summary>
        ''' After this call center_NALogin throws on read until a byte array is stored again through
        ''' its setter.
        ''' </summary>
        Public Sub Setcenter_NALoginNull()
            Me(Me.tableistCenter.center_NALoginColumn) = System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
