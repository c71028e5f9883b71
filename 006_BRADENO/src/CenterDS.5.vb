' Extends the typed istCenter row with null handling: one Boolean property reads and writes a
' single cell, and a long run of paired methods tests or clears one nullable column each. Every
' member reaches its cell through the row's indexer or IsNull, using a column object held by
' tableistCenter, so all of them share the same DataRow storage, row state and change events. A
' test method returns True when its cell holds DBNull, and its partner writes
' System.Convert.DBNull into that cell, after which the test returns True until a value is stored
' again. The shown typed getter throws on DBNull instead of returning a default, so callers test a
' column before reading it.
Partial Public Class CenterDS
    Inherits DataSet

    Partial Public Class istCenterRow
        Inherits DataRow

        ''' <summary>
        ''' Reads and writes the VAT detail flag as a Boolean. No default is supplied for an empty
        ''' cell: the getter casts whatever the indexer returns, so a DBNull cell makes it throw.
        ''' Code that may meet an unset row should first check the cell with the row's IsNull on
        ''' this column. The setter takes only a Boolean, so it cannot put DBNull back into the
        ''' cell.
        ''' </summary>
        Public Property center_VATDetailVisible() As Boolean
            Get
                ' The Try only translates the cast failure; any other exception raised by the
                ' indexer, such as reading a deleted row, passes out unchanged.
                Try
                    ' The indexer returns the cell's default version as an Object, which is the
                    ' proposed value during an edit and the current value otherwise; CType turns a
                    ' stored True or False into a Boolean and fails with InvalidCastException when
                    ' the cell holds DBNull.
                    Return CType(Me(Me.tableistCenter.center_VATDetailVisibleColumn), Boolean)
                Catch e As InvalidCastException
                    ' Wraps the cast failure so callers get a StrongTypingException naming the
                    ' DBNull cause, with the original InvalidCastException kept as the inner
                    ' exception. Example: on a row whose flag cell still holds DBNull, reading the
                    ' property throws here rather than returning False.
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Boolean)
                ' Assigning through the indexer goes through DataRow's normal path, so the column
                ' change events fire and an unchanged attached row is marked Modified.
                Me(Me.tableistCenter.center_VATDetailVisibleColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Returns True only when the TechId cell holds DBNull; it inspects the cell without
        ''' casting, so unlike a typed getter it does not throw because the value is absent.
        ''' </summary>
        Public Function Iscenter_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_TechIdColumn)
        End Function

        ''' <summary>
        ''' Stores System.Convert.DBNull, the same value as DBNull.Value, so Iscenter_TechIdNull
        ''' returns True afterwards. If the column does not allow DBNull, the assignment throws
        ''' NoNullAllowedException instead of clearing the cell.
        ''' </summary>
        Public Sub Setcenter_TechIdNull()
            Me(Me.tableistCenter.center_TechIdColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' A stored False is a real value, so this returns False for it; only an unset or cleared
        ''' cell counts as null.
        ''' </summary>
        Public Function Iscenter_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_SysActiveColumn)
        End Function

        ''' <summary>
        ''' Inside BeginEdit this DBNull becomes the proposed value, and CancelEdit would restore
        ''' the value the cell held before.
        ''' </summary>
        Public Sub Setcenter_SysActiveNull()
            Me(Me.tableistCenter.center_SysActiveColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' IsNull reads the row's default version, so between BeginEdit and EndEdit it reports on
        ''' the proposed value rather than the committed one.
        ''' </summary>
        Public Function Iscenter_MiteNia_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_MiteNia_UniIdColumn)
        End Function

        ''' <summary>
        ''' Only this one cell changes; no other column of the row is cleared alongside it.
        ''' </summary>
        Public Sub Setcenter_MiteNia_UniIdNull()
            Me(Me.tableistCenter.center_MiteNia_UniIdColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Passes the column object rather than a column name, so no lookup by string takes place
        ''' on each call.
        ''' </summary>
        Public Function Iscenter_trag_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_trag_UniIdColumn)
        End Function

        ''' <summary>
        ''' Once AcceptChanges runs after this call, DBNull becomes the committed value and
        ''' RejectChanges no longer brings back the earlier id.
        ''' </summary>
        Public Sub Setcenter_trag_UniIdNull()
            Me(Me.tableistCenter.center_trag_UniIdColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Only DBNull gives True; any stored text, however short, counts as a value and gives
        ''' False.
        ''' </summary>
        Public Function Iscenter_NameNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_NameColumn)
        End Function

        ''' <summary>
        ''' Writes DBNull rather than some blank value, so later tests on this column can tell a
        ''' cleared name from a stored one.
        ''' </summary>
        Public Sub Setcenter_NameNull()
            Me(Me.tableistCenter.center_NameColumn) = System.Convert.DBNull
        End Sub

        Public Function Iscenter_ShortNameNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_ShortNameColumn)
        End Function

        ''' <summary>
        ''' If the column was configured with AllowDBNull off, this throws NoNullAllowedException
        ''' and the cell keeps its old value.
        ''' </summary>
        Public Sub Setcenter_ShortNameNull()
            Me(Me.tableistCenter.center_ShortNameColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Test this before reading the post code through a typed getter, since a getter built like
        ''' the VAT flag getter throws on DBNull.
        ''' </summary>
        Public Function Iscenter_PostCodeNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_PostCodeColumn)
        End Function

        Public Sub Setcenter_PostCodeNull()
            Me(Me.tableistCenter.center_PostCodeColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' The city test is independent of the billing city test further down; each looks at its
        ''' own column.
        ''' </summary>
        Public Function Iscenter_CityNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_CityColumn)
        End Function

        Public Sub Setcenter_CityNull()
            Me(Me.tableistCenter.center_CityColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' The address and the billing address are separate columns, so clearing one never changes
        ''' the result of the other's test.
        ''' </summary>
        Public Function Iscenter_AddressNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_AddressColumn)
        End Function

        ''' <summary>
        ''' On an attached, unchanged row this marks the row Modified, so the cleared address shows
        ''' up among the table's pending changes.
        ''' </summary>
        Public Sub Setcenter_AddressNull()
            Me(Me.tableistCenter.center_AddressColumn) = System.Convert.DBNull
        End Sub

        Public Function Iscenter_CountryNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_CountryColumn)
        End Function

        ''' <summary>
        ''' On a detached row the cell is cleared, but no row state change is recorded, because the
        ''' table does not track a detached row.
        ''' </summary>
        Public Sub Setcenter_CountryNull()
            Me(Me.tableistCenter.center_CountryColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Example: after Setcenter_BillPostCodeNull this returns True; storing any post code
        ''' afterwards turns the result back to False.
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
        ''' Raises the table's column change events like any other assignment, so handlers on this
        ''' column see DBNull as the new value.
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
        ''' Checks only for DBNull; it does not look at the stored number's content, so any stored
        ''' value, valid or not, tests False.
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

        ''' <summary>
        ''' Clears only the email cell; the telephone, fax and web cells keep whatever they held.
        ''' </summary>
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
        ''' Tests the tax number cell alone; the EU tax number below has its own column and its own
        ''' test.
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

        ''' <summary>
        ''' Clearing the EU tax number leaves the ordinary tax number in place, so callers must call
        ''' the setter that matches the number they mean to remove.
        ''' </summary>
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
        ''' Any stored date counts as a value and gives False here; only DBNull gives True.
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

        ''' <summary>
        ''' Returns True when no invoice deadline is stored, leaving the caller to decide what an
        ''' absent deadline means.
        ''' </summary>
        Public Function Iscenter_InvoiceDeadLineNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_InvoiceDeadLineColumn)
        End Function

        Public Sub Setcenter_InvoiceDeadLineNull()
            Me(Me.tableistCenter.center_InvoiceDeadLineColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' A stored zero profit is a value and gives False, so callers must handle null and zero as
        ''' different cases.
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

        ''' <summary>
        ''' Each fee test looks at a single column, so a row can hold a modify fee while its cancel
        ''' fee is DBNull.
        ''' </summary>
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

        ''' <summary>
        ''' Tests and clears on the storno columns are independent; nothing here keeps the storno
        ''' settings set or cleared together.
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
        ''' Returns True when the storno start date cell is DBNull; a row may still hold the other
        ''' storno values.
        ''' </summary>
        Public Function Iscenter_StornoDateFromNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_StornoDateFromColumn)
        End Function

        Public Sub Setcenter_StornoDateFromNull()
            Me(Me.tableistCenter.center_StornoDateFromColumn) = System.Convert.DBNull
        End Sub

        Public Function Iscenter_CurrencyEnabledNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_CurrencyEnabledColumn)
        End Function

        Public Sub Setcenter_CurrencyEnabledNull()
            Me(Me.tableistCenter.center_CurrencyEnabledColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' A flag column can hold True, False or DBNull; this test picks out the third case, which
        ''' a Boolean getter cannot return.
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

        Public Function Iscenter_ShowPaymentInvoiceNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_ShowPaymentInvoiceColumn)
        End Function

        Public Sub Setcenter_ShowPaymentInvoiceNull()
            Me(Me.tableistCenter.center_ShowPaymentInvoiceColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Use this before any Boolean read of the column; once it returns True, the cast in a
        ''' typed getter would fail.
        ''' </summary>
        Public Function Iscenter_ShowMiteNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_ShowMiteColumn)
        End Function

        Public Sub Setcenter_ShowMiteNull()
            Me(Me.tableistCenter.center_ShowMiteColumn) = System.Convert.DBNull
        End Sub

        Public Function Iscenter_defaultcurrency_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_defaultcurrency_UniIdColumn)
        End Function

        Public Sub Setcenter_defaultcurrency_UniIdNull()
            Me(Me.tableistCenter.center_defaultcurrency_UniIdColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Tests only whether an id is stored; this method does not check whether the id matches
        ''' any other row.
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
        ''' Reports only whether the cell is DBNull; the form of any stored value is not examined.
        ''' </summary>
        Public Function Iscenter_NUraIPNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_NUraIPColumn)
        End Function

        Public Sub Setcenter_NUraIPNull()
            Me(Me.tableistCenter.center_NUraIPColumn) = System.Convert.DBNull
        End Sub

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
        ''' The value the cell held before stays in the row's original version until AcceptChanges
        ''' commits the DBNull.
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

        Public Function Iscenter_CompanyLogoNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_CompanyLogoColumn)
        End Function

        ''' <summary>
        ''' Replaces the whole stored value with DBNull in one assignment; no partial update of the
        ''' content takes place.
        ''' </summary>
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
        ''' Major, minor and build are three separate columns, so a caller that needs all three must
        ''' test each one.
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
        ''' Clearing the build number leaves the major and minor cells as they were.
        ''' </summary>
        Public Sub Setcenter_VersionBuildNull()
            Me(Me.tableistCenter.center_VersionBuildColumn) = System.Convert.DBNull
        End Sub

        Public Function Iscenter_PdfFilesPathNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_PdfFilesPathColumn)
        End Function

        Public Sub Setcenter_PdfFilesPathNull()
            Me(Me.tableistCenter.center_PdfFilesPathColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Returns True when the cell has never been given a value or has been cleared; a stored
        ''' False gives False.
        ''' </summary>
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
        ''' The yearly numbering flags for invoices and cash receipts are separate columns with
        ''' separate null states.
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
        ''' Financial close and financial close date are separate columns, so a row can have one
        ''' null and the other set.
        ''' </summary>
        Public Function Iscenter_FinancialCloseDateNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_FinancialCloseDateColumn)
        End Function

        Public Sub Setcenter_FinancialCloseDateNull()
            Me(Me.tableistCenter.center_FinancialCloseDateColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' A stored zero margin is a value and gives False; only DBNull gives True.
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

        Public Function Iscenter_InvoiceCheckFulFilmentNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_InvoiceCheckFulFilmentColumn)
        End Function

        Public Sub Setcenter_InvoiceCheckFulFilmentNull()
            Me(Me.tableistCenter.center_InvoiceCheckFulFilmentColumn) = System.Convert.DBNull
        End Sub

        Public Function Iscenter_GenerateInvoiceNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_GenerateInvoiceColumn)
        End Function

        Public Sub Setcenter_GenerateInvoiceNull()
            Me(Me.tableistCenter.center_GenerateInvoiceColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Example: a stored day count of 0 returns False, while a cell cleared by
        ''' Setcenter_GenerateDaysNull returns True.
        ''' </summary>
        Public Function Iscenter_GenerateDaysNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_GenerateDaysColumn)
        End Function

        Public Sub Setcenter_GenerateDaysNull()
            Me(Me.tableistCenter.center_GenerateDaysColumn) = System.Convert.DBNull
        End Sub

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
        ''' Each Unique column has its own test and clear pair, and none of the shown methods links
        ''' them.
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

        ''' <summary>
        ''' Returns True for DBNull in the request column alone, whatever the other Unique cells
        ''' hold.
        ''' </summary>
        Public Function Iscenter_UniqueRequestNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_UniqueRequestColumn)
        End Function

        Public Sub Setcenter_UniqueRequestNull()
            Me(Me.tableistCenter.center_UniqueRequestColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' The supplier default currency and the general default currency are separate columns with
        ''' independent null states.
        ''' </summary>
        Public Function Iscenter_DefaultSupplierCurrency_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_DefaultSupplierCurrency_UniIdColumn)
        End Function

        Public Sub Setcenter_DefaultSupplierCurrency_UniIdNull()
            Me(Me.tableistCenter.center_DefaultSupplierCurrency_UniIdColumn) = System.Convert.DBNull
        End Sub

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
        ''' An unset maximum length tests True; code that reads the limit must decide for itself
        ''' what an absent limit means.
        ''' </summary>
        Public Function Iscenter_ReservationMaxLengthNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_ReservationMaxLengthColumn)
        End Function

        Public Sub Setcenter_ReservationMaxLengthNull()
            Me(Me.tableistCenter.center_ReservationMaxLengthColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Despite the similar names, this column and the invoice-and-cash-receipt column below are
        ''' different, so a test on one says nothing about the other.
        ''' </summary>
        Public Function Iscenter_CashReceiptandInvoiceNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_CashReceiptandInvoiceColumn)
        End Function

        Public Sub Setcenter_CashReceiptandInvoiceNull()
            Me(Me.tableistCenter.center_CashReceiptandInvoiceColumn) = System.Convert.DBNull
        End Sub

        Public Function Iscenter_InvoiceandCashReceiptNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_InvoiceandCashReceiptColumn)
        End Function

        Public Sub Setcenter_InvoiceandCashReceiptNull()
            Me(Me.tableistCenter.center_InvoiceandCashReceiptColumn) = System.Convert.DBNull
        End Sub

        Public Function Iscenter_ManualCashRegisterNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_ManualCashRegisterColumn)
        End Function

        Public Sub Setcenter_ManualCashRegisterNull()
            Me(Me.tableistCenter.center_ManualCashRegisterColumn) = System.Convert.DBNull
        End Sub

        Public Function Iscenter_CheckonInvoiceNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_CheckonInvoiceColumn)
        End Function

        Public Sub Setcenter_CheckonInvoiceNull()
            Me(Me.tableistCenter.center_CheckonInvoiceColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Package and non-package general profit are separate columns, each with its own null
        ''' state.
        ''' </summary>
        Public Function Iscenter_PackageWithGeneralProfitNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_PackageWithGeneralProfitColumn)
        End Function

        Public Sub Setcenter_PackageWithGeneralProfitNull()
            Me(Me.tableistCenter.center_PackageWithGeneralProfitColumn) = System.Convert.DBNull
        End Sub

        Public Function Iscenter_NonPackageWithGeneralProfitNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_NonPackageWithGeneralProfitColumn)
        End Function

        Public Sub Setcenter_NonPackageWithGeneralProfitNull()
            Me(Me.tableistCenter.center_NonPackageWithGeneralProfitColumn) = System.Convert.DBNull
        End Sub

        Public Function Iscenter_PackageDiscountNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_PackageDiscountColumn)
        End Function

        Public Sub Setcenter_PackageDiscountNull()
            Me(Me.tableistCenter.center_PackageDiscountColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Returns True when no value is stored; a stored False is a value and gives False.
        ''' </summary>
        Public Function Iscenter_PaySupplierAfterConfirmedNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_PaySupplierAfterConfirmedColumn)
        End Function

        Public Sub Setcenter_PaySupplierAfterConfirmedNull()
            Me(Me.tableistCenter.center_PaySupplierAfterConfirmedColumn) = System.Convert.DBNull
        End Sub

        Public Function Iscenter_CurrencyRateImportNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_CurrencyRateImportColumn)
        End Function

        Public Sub Setcenter_CurrencyRateImportNull()
            Me(Me.tableistCenter.center_CurrencyRateImportColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Reads the default version like the other tests, so an uncommitted change made in an open
        ''' edit is already reflected here.
        ''' </summary>
        Public Function Iscenter_ReservationStornoInvoiceAdvanceNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_ReservationStornoInvoiceAdvanceColumn)
        End Function

        Public Sub Setcenter_ReservationStornoInvoiceAdvanceNull()
            Me(Me.tableistCenter.center_ReservationStornoInvoiceAdvanceColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Looks only at the storno invoice column; the storno advance invoice column above keeps
        ''' its own null state.
        ''' </summary>
        Public Function Iscenter_ReservationStornoInvoiceNull() As Boolean
            Return Me.IsNull(Me.tableistCenter.center_ReservationStornoInvoiceColumn)
        End Function

    End Class

End Class
