' Gives typed access to the cells of one row of the istCenter table inside the UniqueReportDS
' DataSet, so callers work with Integer, String and Boolean values instead of boxed objects. Each
' typed property reads its cell through the DataRow indexer, using the column object held by
' tableistCenter, then casts the value and turns the InvalidCastException a DBNull cell causes
' into a StrongTypingException. Each Is...Null function asks the row whether a column holds
' DBNull, and each Set...Null sub writes DBNull into that column. Callers are expected to test a
' nullable cell before reading it through a typed getter. Every member reads through
' tableistCenter, so that reference must be set before any of them is called, or the access fails
' with a NullReferenceException.
Partial Public Class UniqueReportDS
    Inherits DataSet
    
    Partial Public Class istCenterRow
        Inherits DataRow
        
        ''' <summary>
        ''' Reads the port cell as a boxed Integer and unboxes it: a cell holding 8080 returns 8080,
        ''' while a DBNull cell makes the cast fail and the caller receives a StrongTypingException,
        ''' so callers must know the cell is filled before reading it.
        ''' </summary>
        Public Property center_ProxyPort() As Integer
            Get
                ' The Try wraps only the read and the cast, and only InvalidCastException is
                ' caught; any other exception the DataRow indexer raises, for example for a column
                ' that does not belong to this row's table, propagates unchanged.
                Try 
                    Return CType(Me(Me.tableistCenter.center_ProxyPortColumn),Integer)
                Catch e As InvalidCastException
                    ' Passing e as the inner exception keeps the original conversion error
                    ' available to whoever catches the StrongTypingException.
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing through the DataRow indexer lets the table check the value against the
                ' column and raise its ColumnChanging and ColumnChanged events; for a row already
                ' added to the table, an Unchanged row becomes Modified.
                Me(Me.tableistCenter.center_ProxyPortColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Follows the same read, cast and translate pattern as the port, but for text: a cell
        ''' holding an empty string returns an empty string without error, while a DBNull cell
        ''' raises StrongTypingException.
        ''' </summary>
        Public Property center_ProxyLogin() As String
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_ProxyLoginColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' An empty string written here is stored as a real value, not as DBNull, so IsNull
                ' on this column stays False and a later getter call returns the empty string.
                Me(Me.tableistCenter.center_ProxyLoginColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The getter returns the cell's text with no change beyond the cast to String; a DBNull
        ''' cell raises StrongTypingException like the other typed properties.
        ''' </summary>
        Public Property center_ProxyPassword() As String
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_ProxyPasswordColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' Inside a BeginEdit and EndEdit block this write goes to the row's proposed
                ' version; CancelEdit discards it and leaves the previous value in place.
                Me(Me.tableistCenter.center_ProxyPasswordColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A Boolean cannot represent a missing value, so a DBNull cell throws instead of being
        ''' read as False; a caller that wants False as a default must test for DBNull first or
        ''' catch the StrongTypingException.
        ''' </summary>
        Public Property center_FlightTicketImport() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_FlightTicketImportColumn),Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' Because value is a non-nullable Boolean, this setter can only store True or
                ' False; it has no way to put DBNull back into the cell.
                Me(Me.tableistCenter.center_FlightTicketImportColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns the stored text as is; the getter does not check that the text names an existing
        ''' directory, so code that uses it as a path must handle file system failures itself.
        ''' </summary>
        Public Property center_UpdateDir() As String
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_UpdateDirColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' Setting the same text again still goes through the row indexer, so column events
                ' fire on every assignment, not only when the text changes.
                Me(Me.tableistCenter.center_UpdateDirColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Like center_FlightTicketImport, this flag behaves differently for False and for DBNull:
        ''' a cell holding False returns False, while a DBNull cell throws.
        ''' </summary>
        Public Property center_TokenCode() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_TokenCodeColumn),Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing True or False is the only way this property changes the cell; clearing
                ' the flag to DBNull has to go through the row's indexer directly.
                Me(Me.tableistCenter.center_TokenCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same text accessor pattern as the other String properties: any stored string, including
        ''' an empty one, is returned as is, and DBNull raises StrongTypingException.
        ''' </summary>
        Public Property center_IndividualCatalogCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableistCenter.center_IndividualCatalogCodeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' The string is stored as given; no trimming or length check happens here, so any
                ' limit must come from the column settings of the table.
                Me(Me.tableistCenter.center_IndividualCatalogCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns True only when the cell holds DBNull; a stored zero, False or empty string
        ''' counts as filled, so this test tells an unset value apart from a stored default.
        ''' </summary>
        Public Function Iscenter_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_SysActiveColumn)
        End Function
        
        ''' <summary>
        ''' System.Convert.DBNull is DBNull.Value, so after this write Iscenter_SysActiveNull
        ''' returns True; if the column is set to refuse nulls, the DataRow raises an exception
        ''' instead of storing it.
        ''' </summary>
        Public Sub Setcenter_SysActiveNull()
            Me(Me.tableistCenter.center_SysActiveColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' IsNull reads the row's default version, which during an open edit is the proposed
        ''' version, so a value cleared inside BeginEdit already reports True here before EndEdit.
        ''' </summary>
        Public Function Iscenter_MiteNia_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_MiteNia_UniIdColumn)
        End Function
        
        ''' <summary>
        ''' Storing DBNull rather than a zero keeps the empty state visible to
        ''' Iscenter_MiteNia_UniIdNull, which treats a stored zero as a filled cell.
        ''' </summary>
        Public Sub Setcenter_MiteNia_UniIdNull()
            Me(Me.tableistCenter.center_MiteNia_UniIdColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True only for DBNull; a stored zero is a value, so code that treats zero as missing must
        ''' check for it separately.
        ''' </summary>
        Public Function Iscenter_trag_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_trag_UniIdColumn)
        End Function
        
        ''' <summary>
        ''' On a row not yet added to a table the write only changes the stored value; RowState
        ''' stays Detached.
        ''' </summary>
        Public Sub Setcenter_trag_UniIdNull()
            Me(Me.tableistCenter.center_trag_UniIdColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' An empty string stored in the name cell makes this return False; only DBNull counts as
        ''' missing.
        ''' </summary>
        Public Function Iscenter_NameNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_NameColumn)
        End Function
        
        ''' <summary>
        ''' The write raises the table's column change events like any other assignment, so handlers
        ''' on this column see the change to DBNull.
        ''' </summary>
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
        ''' Post code, city and address below are tested separately, so any mix of filled and DBNull
        ''' cells is possible; code that needs a complete address must check each one.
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
        
        ''' <summary>
        ''' Clearing one address part leaves the others untouched; no other column changes as a side
        ''' effect of this write.
        ''' </summary>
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
        ''' The billing address columns are tested on their own and have no link in this code to the
        ''' plain address columns, so a filled address says nothing about the bill address cells.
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
        
        ''' <summary>
        ''' Writing DBNull to the bill city does not clear the bill post code or bill address; each
        ''' has its own Set...Null sub.
        ''' </summary>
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
        ''' A telephone cell holding an empty string is a value here and returns False; only DBNull
        ''' is treated as missing.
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
        
        ''' <summary>
        ''' As with the other text columns, this tells an unset email (DBNull) apart from one stored
        ''' as an empty string.
        ''' </summary>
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
        ''' The tax number and the EU tax number are tested independently, so a row can carry one,
        ''' both or neither.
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
        
        ''' <summary>
        ''' Returns True only for DBNull; any stored licence value, even an empty one, counts as
        ''' present.
        ''' </summary>
        Public Function Iscenter_LicenceNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_LicenceColumn)
        End Function
        
        Public Sub Setcenter_LicenceNull()
            Me(Me.tableistCenter.center_LicenceColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Any stored value, including a default or minimum value, makes this return False; only
        ''' DBNull reports the date cell as empty.
        ''' </summary>
        Public Function Iscenter_DateNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_DateColumn)
        End Function
        
        Public Sub Setcenter_DateNull()
            Me(Me.tableistCenter.center_DateColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The invoice setting columns that follow each have their own DBNull state; clearing one
        ''' never affects another.
        ''' </summary>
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
        ''' A stored 0 counts as filled and returns False, so a profit of zero and an unset profit
        ''' stay distinct.
        ''' </summary>
        Public Function Iscenter_GeneralProfitNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_GeneralProfitColumn)
        End Function
        
        Public Sub Setcenter_GeneralProfitNull()
            Me(Me.tableistCenter.center_GeneralProfitColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The modify, cancel and storno fee cells each hold their own DBNull state; a fee of 0
        ''' returns False here, only DBNull returns True.
        ''' </summary>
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
        
        ''' <summary>
        ''' Like the other fees, a zero storno fee is a stored value; True comes only from DBNull.
        ''' </summary>
        Public Function Iscenter_StornoFeeNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_StornoFeeColumn)
        End Function
        
        Public Sub Setcenter_StornoFeeNull()
            Me(Me.tableistCenter.center_StornoFeeColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The storno None, Inc and Add columns are independent cells; this checks only the None
        ''' cell and says nothing about the other two.
        ''' </summary>
        Public Function Iscenter_StornoNoneNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_StornoNoneColumn)
        End Function
        
        Public Sub Setcenter_StornoNoneNull()
            Me(Me.tableistCenter.center_StornoNoneColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_StornoIncNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_StornoIncColumn)
        End Function
        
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
        ''' Returns True only when the storno start cell holds DBNull, independent of whether the
        ''' storno fee cells are filled.
        ''' </summary>
        Public Function Iscenter_StornoDateFromNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_StornoDateFromColumn)
        End Function
        
        Public Sub Setcenter_StornoDateFromNull()
            Me(Me.tableistCenter.center_StornoDateFromColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' For a flag cell, a stored False returns False here, so an explicit off and an unset flag
        ''' can be told apart before reading the value.
        ''' </summary>
        Public Function Iscenter_CurrencyEnabledNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_CurrencyEnabledColumn)
        End Function
        
        Public Sub Setcenter_CurrencyEnabledNull()
            Me(Me.tableistCenter.center_CurrencyEnabledColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks only for DBNull; a flag stored as False is treated as filled.
        ''' </summary>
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
        
        ''' <summary>
        ''' The two show flags below are tested separately; each Set...Null clears only its own
        ''' cell.
        ''' </summary>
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
        ''' The default currency reference and the default supplier currency reference are separate
        ''' cells with separate null tests.
        ''' </summary>
        Public Function Iscenter_defaultcurrency_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_defaultcurrency_UniIdColumn)
        End Function
        
        Public Sub Setcenter_defaultcurrency_UniIdNull()
            Me(Me.tableistCenter.center_defaultcurrency_UniIdColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A stored zero counts as filled here; only DBNull reports the reference as unset.
        ''' </summary>
        Public Function Iscenter_bookkeeper_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_bookkeeper_UniIdColumn)
        End Function
        
        Public Sub Setcenter_bookkeeper_UniIdNull()
            Me(Me.tableistCenter.center_bookkeeper_UniIdColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A stored empty path counts as filled; only DBNull returns True, so code using the path
        ''' should also check for an empty string.
        ''' </summary>
        Public Function Iscenter_QUALARAFilePathNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_QUALARAFilePathColumn)
        End Function
        
        Public Sub Setcenter_QUALARAFilePathNull()
            Me(Me.tableistCenter.center_QUALARAFilePathColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_NUraIPNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_NUraIPColumn)
        End Function
        
        Public Sub Setcenter_NUraIPNull()
            Me(Me.tableistCenter.center_NUraIPColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The login and password cells here are tested and cleared separately from the proxy login
        ''' and password properties above, which read different columns.
        ''' </summary>
        Public Function Iscenter_NALoginNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_NALoginColumn)
        End Function
        
        Public Sub Setcenter_NALoginNull()
            Me(Me.tableistCenter.center_NALoginColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_NAPasswordNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_NAPasswordColumn)
        End Function
        
        ''' <summary>
        ''' Writing DBNull removes the stored password value from the current row version;
        ''' RejectChanges on a Modified row can still bring back the original value.
        ''' </summary>
        Public Sub Setcenter_NAPasswordNull()
            Me(Me.tableistCenter.center_NAPasswordColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_FinancialCloseNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_FinancialCloseColumn)
        End Function
        
        Public Sub Setcenter_FinancialCloseNull()
            Me(Me.tableistCenter.center_FinancialCloseColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True only when the logo cell holds DBNull; a stored empty value is counted as
        ''' present.
        ''' </summary>
        Public Function Iscenter_CompanyLogoNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_CompanyLogoColumn)
        End Function
        
        Public Sub Setcenter_CompanyLogoNull()
            Me(Me.tableistCenter.center_CompanyLogoColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_LockNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_LockColumn)
        End Function
        
        Public Sub Setcenter_LockNull()
            Me(Me.tableistCenter.center_LockColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The major, minor and build parts are three independent cells, so a row can have the
        ''' major part filled while minor or build is DBNull; check all three before combining them.
        ''' </summary>
        Public Function Iscenter_VersionMajorNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_VersionMajorColumn)
        End Function
        
        Public Sub Setcenter_VersionMajorNull()
            Me(Me.tableistCenter.center_VersionMajorColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_VersionMinorNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_VersionMinorColumn)
        End Function
        
        Public Sub Setcenter_VersionMinorNull()
            Me(Me.tableistCenter.center_VersionMinorColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_VersionBuildNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_VersionBuildColumn)
        End Function
        
        ''' <summary>
        ''' Clearing the build part leaves the major and minor parts as they are.
        ''' </summary>
        Public Sub Setcenter_VersionBuildNull()
            Me(Me.tableistCenter.center_VersionBuildColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A stored empty path counts as filled; this only detects DBNull.
        ''' </summary>
        Public Function Iscenter_PdfFilesPathNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_PdfFilesPathColumn)
        End Function
        
        Public Sub Setcenter_PdfFilesPathNull()
            Me(Me.tableistCenter.center_PdfFilesPathColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_BookKeepingMarkDeliveredNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_BookKeepingMarkDeliveredColumn)
        End Function
        
        Public Sub Setcenter_BookKeepingMarkDeliveredNull()
            Me(Me.tableistCenter.center_BookKeepingMarkDeliveredColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_UsePartnerBookingCodeNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_UsePartnerBookingCodeColumn)
        End Function
        
        Public Sub Setcenter_UsePartnerBookingCodeNull()
            Me(Me.tableistCenter.center_UsePartnerBookingCodeColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The advance, payment request and oppress invoice columns each keep their own DBNull
        ''' state, checked and cleared separately.
        ''' </summary>
        Public Function Iscenter_InvoiceAdvanceNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_InvoiceAdvanceColumn)
        End Function
        
        Public Sub Setcenter_InvoiceAdvanceNull()
            Me(Me.tableistCenter.center_InvoiceAdvanceColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_InvoicePaymentrequestNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_InvoicePaymentrequestColumn)
        End Function
        
        Public Sub Setcenter_InvoicePaymentrequestNull()
            Me(Me.tableistCenter.center_InvoicePaymentrequestColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_InvoiceOppressNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_InvoiceOppressColumn)
        End Function
        
        Public Sub Setcenter_InvoiceOppressNull()
            Me(Me.tableistCenter.center_InvoiceOppressColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The invoice number yearly and cash receipt number yearly cells are separate; a row can
        ''' have one set and the other DBNull.
        ''' </summary>
        Public Function Iscenter_InvoiceNumberYearlyNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_InvoiceNumberYearlyColumn)
        End Function
        
        Public Sub Setcenter_InvoiceNumberYearlyNull()
            Me(Me.tableistCenter.center_InvoiceNumberYearlyColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_CashReceiptNumberYearlyNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_CashReceiptNumberYearlyColumn)
        End Function
        
        Public Sub Setcenter_CashReceiptNumberYearlyNull()
            Me(Me.tableistCenter.center_CashReceiptNumberYearlyColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The financial close cell and the financial close date cell are tested independently, so
        ''' a filled close value does not guarantee a filled date.
        ''' </summary>
        Public Function Iscenter_FinancialCloseDateNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_FinancialCloseDateColumn)
        End Function
        
        Public Sub Setcenter_FinancialCloseDateNull()
            Me(Me.tableistCenter.center_FinancialCloseDateColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A margin of 0 is a stored value and returns False; only DBNull returns True.
        ''' </summary>
        Public Function Iscenter_InvoiceMarginNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_InvoiceMarginColumn)
        End Function
        
        Public Sub Setcenter_InvoiceMarginNull()
            Me(Me.tableistCenter.center_InvoiceMarginColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_ClientCodeIsNumberNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_ClientCodeIsNumberColumn)
        End Function
        
        Public Sub Setcenter_ClientCodeIsNumberNull()
            Me(Me.tableistCenter.center_ClientCodeIsNumberColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_DefaultSupplierCurrency_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_DefaultSupplierCurrency_UniIdColumn)
        End Function
        
        Public Sub Setcenter_DefaultSupplierCurrency_UniIdNull()
            Me(Me.tableistCenter.center_DefaultSupplierCurrency_UniIdColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The reservation deadline, conditional and max length cells are three separate columns,
        ''' each with its own null test and clear sub.
        ''' </summary>
        Public Function Iscenter_ReservationDeadlineNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_ReservationDeadlineColumn)
        End Function
        
        Public Sub Setcenter_ReservationDeadlineNull()
            Me(Me.tableistCenter.center_ReservationDeadlineColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_ReservationConditionalNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_ReservationConditionalColumn)
        End Function
        
        Public Sub Setcenter_ReservationConditionalNull()
            Me(Me.tableistCenter.center_ReservationConditionalColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A stored 0 for the maximum length is a value and makes this return False; only DBNull
        ''' counts as unset.
        ''' </summary>
        Public Function Iscenter_ReservationMaxLengthNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_ReservationMaxLengthColumn)
        End Function
        
        Public Sub Setcenter_ReservationMaxLengthNull()
            Me(Me.tableistCenter.center_ReservationMaxLengthColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_InvoiceCheckFulFilmentNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_InvoiceCheckFulFilmentColumn)
        End Function
        
        Public Sub Setcenter_InvoiceCheckFulFilmentNull()
            Me(Me.tableistCenter.center_InvoiceCheckFulFilmentColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The generate invoice cell and the generate days cell are tested separately, so a row can
        ''' have one filled and the other DBNull.
        ''' </summary>
        Public Function Iscenter_GenerateInvoiceNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_GenerateInvoiceColumn)
        End Function
        
        Public Sub Setcenter_GenerateInvoiceNull()
            Me(Me.tableistCenter.center_GenerateInvoiceColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_GenerateDaysNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_GenerateDaysColumn)
        End Function
        
        Public Sub Setcenter_GenerateDaysNull()
            Me(Me.tableistCenter.center_GenerateDaysColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Ticket and voucher each have their own cell; this checks only the ticket column.
        ''' </summary>
        Public Function Iscenter_TicketNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_TicketColumn)
        End Function
        
        Public Sub Setcenter_TicketNull()
            Me(Me.tableistCenter.center_TicketColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_VoucherNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_VoucherColumn)
        End Function
        
        Public Sub Setcenter_VoucherNull()
            Me(Me.tableistCenter.center_VoucherColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_InvoiceWithoutInsuranceNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_InvoiceWithoutInsuranceColumn)
        End Function
        
        Public Sub Setcenter_InvoiceWithoutInsuranceNull()
            Me(Me.tableistCenter.center_InvoiceWithoutInsuranceColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks only the detailed advance invoice cell; it is independent of the detailed invoice
        ''' column tested earlier.
        ''' </summary>
        Public Function Iscenter_DetailedAdvanceInvoiceNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_DetailedAdvanceInvoiceColumn)
        End Function
        
        Public Sub Setcenter_DetailedAdvanceInvoiceNull()
            Me(Me.tableistCenter.center_DetailedAdvanceInvoiceColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_InvoiceRequiredNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_InvoiceRequiredColumn)
        End Function
        
        Public Sub Setcenter_InvoiceRequiredNull()
            Me(Me.tableistCenter.center_InvoiceRequiredColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The unique order, order form, voucher, confirmation and request columns are five
        ''' separate cells, each with its own DBNull test and clear sub.
        ''' </summary>
        Public Function Iscenter_UniqueOrderNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_UniqueOrderColumn)
        End Function
        
        Public Sub Setcenter_UniqueOrderNull()
            Me(Me.tableistCenter.center_UniqueOrderColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_UniqueOrderFormNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_UniqueOrderFormColumn)
        End Function
        
        Public Sub Setcenter_UniqueOrderFormNull()
            Me(Me.tableistCenter.center_UniqueOrderFormColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_UniqueVoucherNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_UniqueVoucherColumn)
        End Function
        
        Public Sub Setcenter_UniqueVoucherNull()
            Me(Me.tableistCenter.center_UniqueVoucherColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_UniqueConfirmationNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_UniqueConfirmationColumn)
        End Function
        
        Public Sub Setcenter_UniqueConfirmationNull()
            Me(Me.tableistCenter.center_UniqueConfirmationColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_UniqueRequestNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_UniqueRequestColumn)
        End Function
        
        Public Sub Setcenter_UniqueRequestNull()
            Me(Me.tableistCenter.center_UniqueRequestColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The cash receipt and invoice column and the invoice and cash receipt column below are
        ''' two different cells, so each must be tested on its own.
        ''' </summary>
        Public Function Iscenter_CashReceiptandInvoiceNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_CashReceiptandInvoiceColumn)
        End Function
        
        Public Sub Setcenter_CashReceiptandInvoiceNull()
            Me(Me.tableistCenter.center_CashReceiptandInvoiceColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscenter_InvoiceandCashReceiptNull() As Boolean
            ' Reads the invoice and cash receipt cell in the row's default version and returns
            ' True only when it holds DBNull.
            Return Me.IsNull(Me.tableistCenter.center_InvoiceandCashReceiptColumn)
        End Function
        
    End Class
    
End Class
