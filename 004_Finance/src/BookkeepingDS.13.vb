' Gives the cash-receipt row a null test and a null setter for each of many columns, built on two
' DataRow primitives: IsNull(column) to test for DBNull and the column indexer to store DBNull.
' Each method reaches its DataColumn through the row's tableisvBookkeeping_CashReceipt field, so
' the columns are looked up by object reference rather than by name. The Is...Null functions only
' read and leave row state alone. Each Set...Null writes through the indexer, which runs column
' checks, raises column change events and updates the row state. Testing with an Is...Null
' function first lets a caller tell a stored DBNull apart from a real value such as 0.
Partial Public Class BookkeepingDS
    Inherits DataSet
    
    Partial Public Class isvBookkeeping_CashReceiptRow
        Inherits DataRow
        
        ''' <summary>
        ''' Clears res_ClientMobile by writing DBNull through the DataRow indexer, so the column's
        ''' own rules apply. A column with AllowDBNull set to False rejects the write with an
        ''' exception instead of storing the null.
        ''' </summary>
        Public Sub Setres_ClientMobileNull()
            ' System.Convert.DBNull is the same object as DBNull.Value, which is exactly what the
            ' matching IsNull test looks for. The write raises the table's ColumnChanging and
            ' ColumnChanged events, and a row that was Unchanged becomes Modified.
            Me(Me.tableisvBookkeeping_CashReceipt.res_ClientMobileColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True only when the stored value is DBNull. IsNull reads the row's default
        ''' version, which is the proposed value while the row is in edit mode, so a Set...Null made
        ''' after BeginEdit already shows here.
        ''' </summary>
        Public Function Isres_ClientFaxNull() As Boolean
            ' On a row that has been deleted, there is no default version left to read, so
            ' DataRow.IsNull throws DeletedRowInaccessibleException rather than returning False.
            ' Check RowState first when deleted rows may be visited.
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.res_ClientFaxColumn)
        End Function
        
        ''' <summary>
        ''' Pairs with Isres_ClientFaxNull. Right after this call that function returns True, and it
        ''' keeps returning True until a non-null value is stored in res_ClientFax or the change is
        ''' rejected.
        ''' </summary>
        Public Sub Setres_ClientFaxNull()
            Me(Me.tableisvBookkeeping_CashReceipt.res_ClientFaxColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Each check covers exactly one column. A DBNull in res_ClientMail says nothing about the
        ''' neighbouring res_ columns, so each of them must be tested with its own function.
        ''' </summary>
        Public Function Isres_ClientMailNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.res_ClientMailColumn)
        End Function
        
        Public Sub Setres_ClientMailNull()
            Me(Me.tableisvBookkeeping_CashReceipt.res_ClientMailColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Worked case: a loaded row has a value in res_Program and RowState Unchanged. After
        ''' Setres_ProgramNull, Isres_ProgramNull returns True and RowState is Modified, while the
        ''' Original version still holds the loaded value.
        ''' </summary>
        Public Function Isres_ProgramNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.res_ProgramColumn)
        End Function
        
        ''' <summary>
        ''' Calling RejectChanges after this write copies the original record back, so res_Program
        ''' regains its loaded value and Isres_ProgramNull returns False again.
        ''' </summary>
        Public Sub Setres_ProgramNull()
            Me(Me.tableisvBookkeeping_CashReceipt.res_ProgramColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Any stored value other than DBNull, including 0 or False, makes this return False. A
        ''' caller that wants to treat null and such values alike must combine both tests itself.
        ''' </summary>
        Public Function Isres_ConfirmationPrintedNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.res_ConfirmationPrintedColumn)
        End Function
        
        Public Sub Setres_ConfirmationPrintedNull()
            Me(Me.tableisvBookkeeping_CashReceipt.res_ConfirmationPrintedColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reads only and raises no column events, so it can be called inside ColumnChanging or
        ''' ColumnChanged handlers without re-entering them.
        ''' </summary>
        Public Function Isres_SubNumberNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.res_SubNumberColumn)
        End Function
        
        ''' <summary>
        ''' Calling this from a ColumnChanged handler on the same table raises ColumnChanging and
        ''' ColumnChanged again for res_SubNumber, so such a handler needs its own guard against
        ''' recursion.
        ''' </summary>
        Public Sub Setres_SubNumberNull()
            Me(Me.tableisvBookkeeping_CashReceipt.res_SubNumberColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The DataColumn comes from the typed table rather than from a name lookup, so a column
        ''' name that does not exist cannot reach this code. The reference is only as valid as the
        ''' table field it comes from.
        ''' </summary>
        Public Function Isres_admin_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.res_admin_TechIdColumn)
        End Function
        
        Public Sub Setres_admin_TechIdNull()
            Me(Me.tableisvBookkeeping_CashReceipt.res_admin_TechIdColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' DBNull here means that no value is stored at all, which differs from any stored number,
        ''' including 0. The test is therefore the only reliable way to find an absent
        ''' res_orgstatus_UniId.
        ''' </summary>
        Public Function Isres_orgstatus_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.res_orgstatus_UniIdColumn)
        End Function
        
        Public Sub Setres_orgstatus_UniIdNull()
            Me(Me.tableisvBookkeeping_CashReceipt.res_orgstatus_UniIdColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isres_SeveralNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.res_SeveralColumn)
        End Function
        
        ''' <summary>
        ''' On a detached row (made by NewRow and not yet added to the table), the write changes
        ''' only that row's record and RowState stays Detached until the row is added.
        ''' </summary>
        Public Sub Setres_SeveralNull()
            Me(Me.tableisvBookkeeping_CashReceipt.res_SeveralColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isres_AccomodationNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.res_AccomodationColumn)
        End Function
        
        Public Sub Setres_AccomodationNull()
            Me(Me.tableisvBookkeeping_CashReceipt.res_AccomodationColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' After Setres_ResellerAgentNull followed by AcceptChanges, DBNull becomes the Original
        ''' value as well. A later RejectChanges can then no longer bring back the earlier value.
        ''' </summary>
        Public Function Isres_ResellerAgentNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.res_ResellerAgentColumn)
        End Function
        
        Public Sub Setres_ResellerAgentNull()
            Me(Me.tableisvBookkeeping_CashReceipt.res_ResellerAgentColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isres_ResellerConsigneeNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.res_ResellerConsigneeColumn)
        End Function
        
        Public Sub Setres_ResellerConsigneeNull()
            Me(Me.tableisvBookkeeping_CashReceipt.res_ResellerConsigneeColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isres_media_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.res_media_UniIdColumn)
        End Function
        
        ''' <summary>
        ''' If res_media_UniId takes part in a ForeignKeyConstraint as a child column, storing
        ''' DBNull passes the constraint, because null child keys are not matched against the parent
        ''' table. A non-null value would be matched.
        ''' </summary>
        Public Sub Setres_media_UniIdNull()
            Me(Me.tableisvBookkeeping_CashReceipt.res_media_UniIdColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Worked case: with 0 stored in res_StornoInsurance this returns False, and after
        ''' Setres_StornoInsuranceNull it returns True. That is the only way these functions
        ''' separate an absent value from a zero.
        ''' </summary>
        Public Function Isres_StornoInsuranceNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.res_StornoInsuranceColumn)
        End Function
        
        Public Sub Setres_StornoInsuranceNull()
            Me(Me.tableisvBookkeeping_CashReceipt.res_StornoInsuranceColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isres_OnlyTransportNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.res_OnlyTransportColumn)
        End Function
        
        Public Sub Setres_OnlyTransportNull()
            Me(Me.tableisvBookkeeping_CashReceipt.res_OnlyTransportColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Whatever the column's data type, a stored default or minimum value is not DBNull. Only
        ''' an explicit DBNull, for example from Setres_StornoDateNull or a null loaded from a
        ''' source, makes this return True.
        ''' </summary>
        Public Function Isres_StornoDateNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.res_StornoDateColumn)
        End Function
        
        Public Sub Setres_StornoDateNull()
            Me(Me.tableisvBookkeeping_CashReceipt.res_StornoDateColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The realserv_ columns start here. Their tests and setters work exactly like the res_
        ''' ones, so one row can hold DBNull in any mix of columns from the two groups.
        ''' </summary>
        Public Function Isrealserv_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.realserv_UniIdColumn)
        End Function
        
        Public Sub Setrealserv_UniIdNull()
            Me(Me.tableisvBookkeeping_CashReceipt.realserv_UniIdColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isrealserv_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.realserv_TechIdColumn)
        End Function
        
        Public Sub Setrealserv_TechIdNull()
            Me(Me.tableisvBookkeeping_CashReceipt.realserv_TechIdColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reading realserv_SysActive through the plain row indexer when this returns True yields
        ''' DBNull.Value rather than Nothing. Code that casts the indexer result directly must test
        ''' first.
        ''' </summary>
        Public Function Isrealserv_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.realserv_SysActiveColumn)
        End Function
        
        Public Sub Setrealserv_SysActiveNull()
            Me(Me.tableisvBookkeeping_CashReceipt.realserv_SysActiveColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isrealserv_pretence_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.realserv_pretence_TechIdColumn)
        End Function
        
        ''' <summary>
        ''' Writing DBNull to several columns in a row raises a separate
        ''' ColumnChanging/ColumnChanged pair for each call. Wrapping a batch in BeginEdit and
        ''' EndEdit defers RowChanging and RowChanged to a single pair at EndEdit.
        ''' </summary>
        Public Sub Setrealserv_pretence_TechIdNull()
            Me(Me.tableisvBookkeeping_CashReceipt.realserv_pretence_TechIdColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isrealserv_vat_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.realserv_vat_TechIdColumn)
        End Function
        
        Public Sub Setrealserv_vat_TechIdNull()
            Me(Me.tableisvBookkeeping_CashReceipt.realserv_vat_TechIdColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' After Setrealserv_NameNull, reading realserv_Name through the row indexer returns
        ''' DBNull.Value, and Isrealserv_NameNull returns True. The setter and the test agree on the
        ''' same marker.
        ''' </summary>
        Public Function Isrealserv_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.realserv_NameColumn)
        End Function
        
        Public Sub Setrealserv_NameNull()
            Me(Me.tableisvBookkeeping_CashReceipt.realserv_NameColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isrealserv_CodeNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.realserv_CodeColumn)
        End Function
        
        Public Sub Setrealserv_CodeNull()
            Me(Me.tableisvBookkeeping_CashReceipt.realserv_CodeColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' If the row is in edit mode and CancelEdit is called after a Setrealserv_SignNull, the
        ''' proposed record is dropped. This function then reports the current value again.
        ''' </summary>
        Public Function Isrealserv_SignNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.realserv_SignColumn)
        End Function
        
        Public Sub Setrealserv_SignNull()
            Me(Me.tableisvBookkeeping_CashReceipt.realserv_SignColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isrealserv_ActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.realserv_ActiveColumn)
        End Function
        
        Public Sub Setrealserv_ActiveNull()
            Me(Me.tableisvBookkeeping_CashReceipt.realserv_ActiveColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isrealserv_CenterViewNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.realserv_CenterViewColumn)
        End Function
        
        Public Sub Setrealserv_CenterViewNull()
            Me(Me.tableisvBookkeeping_CashReceipt.realserv_CenterViewColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A null margin and a margin of 0 are different states here. This test tells them apart
        ''' before any arithmetic uses the value, since DBNull cannot be converted to a number.
        ''' </summary>
        Public Function Isrealserv_MarginNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.realserv_MarginColumn)
        End Function
        
        Public Sub Setrealserv_MarginNull()
            Me(Me.tableisvBookkeeping_CashReceipt.realserv_MarginColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isrealserv_ProtectedNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.realserv_ProtectedColumn)
        End Function
        
        Public Sub Setrealserv_ProtectedNull()
            Me(Me.tableisvBookkeeping_CashReceipt.realserv_ProtectedColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isrealserv_ServiceNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.realserv_ServiceColumn)
        End Function
        
        Public Sub Setrealserv_ServiceNull()
            Me(Me.tableisvBookkeeping_CashReceipt.realserv_ServiceColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isrealserv_InteriorNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.realserv_InteriorColumn)
        End Function
        
        Public Sub Setrealserv_InteriorNull()
            Me(Me.tableisvBookkeeping_CashReceipt.realserv_InteriorColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' realserv_EU and realserv_NonEU each have their own test, and nothing in this row ties
        ''' the two columns together, so both can be DBNull at the same time.
        ''' </summary>
        Public Function Isrealserv_EUNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.realserv_EUColumn)
        End Function
        
        Public Sub Setrealserv_EUNull()
            Me(Me.tableisvBookkeeping_CashReceipt.realserv_EUColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isrealserv_NonEUNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.realserv_NonEUColumn)
        End Function
        
        Public Sub Setrealserv_NonEUNull()
            Me(Me.tableisvBookkeeping_CashReceipt.realserv_NonEUColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isrealserv_FlightTicketNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.realserv_FlightTicketColumn)
        End Function
        
        Public Sub Setrealserv_FlightTicketNull()
            Me(Me.tableisvBookkeeping_CashReceipt.realserv_FlightTicketColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Worked case: a row loaded with a value of 0 in realserv_Tax returns False here. After
        ''' Setrealserv_TaxNull and AcceptChanges, both the Current and Original versions hold
        ''' DBNull, and this returns True.
        ''' </summary>
        Public Function Isrealserv_TaxNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.realserv_TaxColumn)
        End Function
        
        Public Sub Setrealserv_TaxNull()
            Me(Me.tableisvBookkeeping_CashReceipt.realserv_TaxColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isrealserv_InvoiceStringNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.realserv_InvoiceStringColumn)
        End Function
        
        Public Sub Setrealserv_InvoiceStringNull()
            Me(Me.tableisvBookkeeping_CashReceipt.realserv_InvoiceStringColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isrealserv_CommentNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.realserv_CommentColumn)
        End Function
        
        Public Sub Setrealserv_CommentNull()
            Me(Me.tableisvBookkeeping_CashReceipt.realserv_CommentColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Writing DBNull to realserv_ts is a plain column write like the others. The row keeps no
        ''' link between this column's value and its own RowState.
        ''' </summary>
        Public Function Isrealserv_tsNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.realserv_tsColumn)
        End Function
        
        Public Sub Setrealserv_tsNull()
            Me(Me.tableisvBookkeeping_CashReceipt.realserv_tsColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The curr_ columns start here. They are separate fields of the same row, so clearing one
        ''' of them leaves the others, and every res_, realserv_ or supp_ column, untouched.
        ''' </summary>
        Public Function Iscurr_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.curr_UniIdColumn)
        End Function
        
        Public Sub Setcurr_UniIdNull()
            Me(Me.tableisvBookkeeping_CashReceipt.curr_UniIdColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscurr_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.curr_SysActiveColumn)
        End Function
        
        Public Sub Setcurr_SysActiveNull()
            Me(Me.tableisvBookkeeping_CashReceipt.curr_SysActiveColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscurr_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.curr_NameColumn)
        End Function
        
        Public Sub Setcurr_NameNull()
            Me(Me.tableisvBookkeeping_CashReceipt.curr_NameColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscurr_LongNameNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.curr_LongNameColumn)
        End Function
        
        Public Sub Setcurr_LongNameNull()
            Me(Me.tableisvBookkeeping_CashReceipt.curr_LongNameColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A stored 0 in curr_Cent makes this return False. Only DBNull counts as null, so code
        ''' that relies on this value must handle 0 on its own.
        ''' </summary>
        Public Function Iscurr_CentNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.curr_CentColumn)
        End Function
        
        Public Sub Setcurr_CentNull()
            Me(Me.tableisvBookkeeping_CashReceipt.curr_CentColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The currrate_ columns start here. They follow the same pattern as every group above: an
        ''' IsNull test and a DBNull write against a column taken from
        ''' tableisvBookkeeping_CashReceipt.
        ''' </summary>
        Public Function Iscurrrate_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.currrate_UniIdColumn)
        End Function
        
        Public Sub Setcurrrate_UniIdNull()
            Me(Me.tableisvBookkeeping_CashReceipt.currrate_UniIdColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscurrrate_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.currrate_SysActiveColumn)
        End Function
        
        Public Sub Setcurrrate_SysActiveNull()
            Me(Me.tableisvBookkeeping_CashReceipt.currrate_SysActiveColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' currrate_curr_UniId and curr_UniId are distinct columns with distinct tests. One can be
        ''' DBNull while the other holds a value, because nothing in this row keeps them equal.
        ''' </summary>
        Public Function Iscurrrate_curr_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.currrate_curr_UniIdColumn)
        End Function
        
        Public Sub Setcurrrate_curr_UniIdNull()
            Me(Me.tableisvBookkeeping_CashReceipt.currrate_curr_UniIdColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Iscurrrate_DateNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.currrate_DateColumn)
        End Function
        
        Public Sub Setcurrrate_DateNull()
            Me(Me.tableisvBookkeeping_CashReceipt.currrate_DateColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Worked case: a rate of 0 stored in currrate_Rate makes this return False. Code that
        ''' divides by the rate must therefore still check for zero after this test passes.
        ''' </summary>
        Public Function Iscurrrate_RateNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.currrate_RateColumn)
        End Function
        
        Public Sub Setcurrrate_RateNull()
            Me(Me.tableisvBookkeeping_CashReceipt.currrate_RateColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' currrate_Amount and currrate_Rate are cleared and tested independently, so a null in one
        ''' says nothing about the other.
        ''' </summary>
        Public Function Iscurrrate_AmountNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.currrate_AmountColumn)
        End Function
        
        Public Sub Setcurrrate_AmountNull()
            Me(Me.tableisvBookkeeping_CashReceipt.currrate_AmountColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Like the other tests, this reads only the default version. To learn whether
        ''' cashrec_Date_Only was null before the current edit, use IsNull with
        ''' DataRowVersion.Original on the same column instead.
        ''' </summary>
        Public Function Iscashrec_Date_OnlyNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.cashrec_Date_OnlyColumn)
        End Function
        
        Public Sub Setcashrec_Date_OnlyNull()
            Me(Me.tableisvBookkeeping_CashReceipt.cashrec_Date_OnlyColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The supp_ columns start here and make up the rest of the row. Their tests and setters
        ''' behave exactly like those of the earlier groups.
        ''' </summary>
        Public Function Issupp_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.supp_UniIdColumn)
        End Function
        
        Public Sub Setsupp_UniIdNull()
            Me(Me.tableisvBookkeeping_CashReceipt.supp_UniIdColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Issupp_supptype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.supp_supptype_UniIdColumn)
        End Function
        
        Public Sub Setsupp_supptype_UniIdNull()
            Me(Me.tableisvBookkeeping_CashReceipt.supp_supptype_UniIdColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Issupp_paymode_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.supp_paymode_UniIdColumn)
        End Function
        
        Public Sub Setsupp_paymode_UniIdNull()
            Me(Me.tableisvBookkeeping_CashReceipt.supp_paymode_UniIdColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Issupp_curr_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.supp_curr_UniIdColumn)
        End Function
        
        Public Sub Setsupp_curr_UniIdNull()
            Me(Me.tableisvBookkeeping_CashReceipt.supp_curr_UniIdColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Issupp_office_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.supp_office_UniIdColumn)
        End Function
        
        Public Sub Setsupp_office_UniIdNull()
            Me(Me.tableisvBookkeeping_CashReceipt.supp_office_UniIdColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Issupp_user_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.supp_user_UniIdColumn)
        End Function
        
        Public Sub Setsupp_user_UniIdNull()
            Me(Me.tableisvBookkeeping_CashReceipt.supp_user_UniIdColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Issupp_client_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.supp_client_UniIdColumn)
        End Function
        
        Public Sub Setsupp_client_UniIdNull()
            Me(Me.tableisvBookkeeping_CashReceipt.supp_client_UniIdColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The write goes through the indexer, so if the row's table has a DataColumn.Expression
        ''' that refers to supp_res_TechId, that expression sees DBNull once the write completes.
        ''' </summary>
        Public Function Issupp_res_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.supp_res_TechIdColumn)
        End Function
        
        Public Sub Setsupp_res_TechIdNull()
            Me(Me.tableisvBookkeeping_CashReceipt.supp_res_TechIdColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' DBNull in supp_supp_UniId_Storno means that no value is stored in that column. A stored
        ''' 0 would make this return False.
        ''' </summary>
        Public Function Issupp_supp_UniId_StornoNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.supp_supp_UniId_StornoColumn)
        End Function
        
        Public Sub Setsupp_supp_UniId_StornoNull()
            Me(Me.tableisvBookkeeping_CashReceipt.supp_supp_UniId_StornoColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Issupp_NumberNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.supp_NumberColumn)
        End Function
        
        Public Sub Setsupp_NumberNull()
            Me(Me.tableisvBookkeeping_CashReceipt.supp_NumberColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Issupp_OriginalNumberNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.supp_OriginalNumberColumn)
        End Function
        
        Public Sub Setsupp_OriginalNumberNull()
            Me(Me.tableisvBookkeeping_CashReceipt.supp_OriginalNumberColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Issupp_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.supp_NameColumn)
        End Function
        
        Public Sub Setsupp_NameNull()
            Me(Me.tableisvBookkeeping_CashReceipt.supp_NameColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Issupp_PostCodeNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.supp_PostCodeColumn)
        End Function
        
        Public Sub Setsupp_PostCodeNull()
            Me(Me.tableisvBookkeeping_CashReceipt.supp_PostCodeColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Issupp_CityNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.supp_CityColumn)
        End Function
        
        Public Sub Setsupp_CityNull()
            Me(Me.tableisvBookkeeping_CashReceipt.supp_CityColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Issupp_AddressNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.supp_AddressColumn)
        End Function
        
        Public Sub Setsupp_AddressNull()
            Me(Me.tableisvBookkeeping_CashReceipt.supp_AddressColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Issupp_country_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.supp_country_UniIdColumn)
        End Function
        
        Public Sub Setsupp_country_UniIdNull()
            Me(Me.tableisvBookkeeping_CashReceipt.supp_country_UniIdColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Only DBNull makes this return True. A date-like value such as DateTime.MinValue stored
        ''' in supp_MakeOutDate counts as a real value.
        ''' </summary>
        Public Function Issupp_MakeOutDateNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.supp_MakeOutDateColumn)
        End Function
        
        Public Sub Setsupp_MakeOutDateNull()
            Me(Me.tableisvBookkeeping_CashReceipt.supp_MakeOutDateColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Issupp_OriginalMakeOutDateNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.supp_OriginalMakeOutDateColumn)
        End Function
        
        Public Sub Setsupp_OriginalMakeOutDateNull()
            Me(Me.tableisvBookkeeping_CashReceipt.supp_OriginalMakeOutDateColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Issupp_FulFilmentDateNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.supp_FulFilmentDateColumn)
        End Function
        
        Public Sub Setsupp_FulFilmentDateNull()
            Me(Me.tableisvBookkeeping_CashReceipt.supp_FulFilmentDateColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Issupp_DeadlineDateNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.supp_DeadlineDateColumn)
        End Function
        
        Public Sub Setsupp_DeadlineDateNull()
            Me(Me.tableisvBookkeeping_CashReceipt.supp_DeadlineDateColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Issupp_PaymentDateNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.supp_PaymentDateColumn)
        End Function
        
        Public Sub Setsupp_PaymentDateNull()
            Me(Me.tableisvBookkeeping_CashReceipt.supp_PaymentDateColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Issupp_TripDateFromNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.supp_TripDateFromColumn)
        End Function
        
        Public Sub Setsupp_TripDateFromNull()
            Me(Me.tableisvBookkeeping_CashReceipt.supp_TripDateFromColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Issupp_TripDateToNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.supp_TripDateToColumn)
        End Function
        
        Public Sub Setsupp_TripDateToNull()
            Me(Me.tableisvBookkeeping_CashReceipt.supp_TripDateToColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' supp_Price and supp_PriceHUF are tested separately. A DBNull in one says nothing about
        ''' the other, so code that reads both must call both tests.
        ''' </summary>
        Public Function Issupp_PriceNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.supp_PriceColumn)
        End Function
        
        Public Sub Setsupp_PriceNull()
            Me(Me.tableisvBookkeeping_CashReceipt.supp_PriceColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Issupp_PriceHUFNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.supp_PriceHUFColumn)
        End Function
        
        Public Sub Setsupp_PriceHUFNull()
            Me(Me.tableisvBookkeeping_CashReceipt.supp_PriceHUFColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' supp_CurrRateFulFill and supp_CurrRatePayment are separate columns with their own tests.
        ''' Neither Set...Null touches the other column.
        ''' </summary>
        Public Function Issupp_CurrRateFulFillNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.supp_CurrRateFulFillColumn)
        End Function
        
        Public Sub Setsupp_CurrRateFulFillNull()
            Me(Me.tableisvBookkeeping_CashReceipt.supp_CurrRateFulFillColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Issupp_CurrRatePaymentNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.supp_CurrRatePaymentColumn)
        End Function
        
        Public Sub Setsupp_CurrRatePaymentNull()
            Me(Me.tableisvBookkeeping_CashReceipt.supp_CurrRatePaymentColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Issupp_CommentHeaderNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.supp_CommentHeaderColumn)
        End Function
        
        Public Sub Setsupp_CommentHeaderNull()
            Me(Me.tableisvBookkeeping_CashReceipt.supp_CommentHeaderColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' An absent file name is stored as DBNull, which is distinct from any stored text. Code
        ''' that builds a path from this column needs this check first, since DBNull cannot be cast
        ''' to String.
        ''' </summary>
        Public Function Issupp_OriginalInvoicePdfFileNameNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.supp_OriginalInvoicePdfFileNameColumn)
        End Function
        
        Public Sub Setsupp_OriginalInvoicePdfFileNameNull()
            Me(Me.tableisvBookkeeping_CashReceipt.supp_OriginalInvoicePdfFileNameColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Issupp_PackageNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.supp_PackageColumn)
        End Function
        
        Public Sub Setsupp_PackageNull()
            Me(Me.tableisvBookkeeping_CashReceipt.supp_PackageColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' If the row is deleted before this is called, IsNull throws rather than answering. After
        ''' RejectChanges on a deleted row, the row returns to its earlier state and the test works
        ''' again.
        ''' </summary>
        Public Function Issupp_StornoDateNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.supp_StornoDateColumn)
        End Function
        
        Public Sub Setsupp_StornoDateNull()
            Me(Me.tableisvBookkeeping_CashReceipt.supp_StornoDateColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' As with every test in this row, the answer reflects the default version. During
        ''' BeginEdit it reports the proposed value, and after CancelEdit or EndEdit it reports the
        ''' current one.
        ''' </summary>
        Public Function Issupp_DeliveredNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_CashReceipt.supp_DeliveredColumn)
        End Function
        
    End Class
    
End Class
