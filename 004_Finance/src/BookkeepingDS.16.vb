' Adds null helpers to the typed invoice row of the bookkeeping DataSet, and declares the
' event-argument and handler types used when typed rows change. Each Is...Null function asks the
' base DataRow whether one column, taken from the row's tableisvBookkeeping_Invoice field, holds
' DBNull. Each Set...Null sub writes Convert.DBNull into that same column through the row indexer.
' Because both members of a pair look up the column the same way, a column cleared by a setter
' reads as null through its partner until another value is assigned. The event-argument class
' keeps a row and a DataRowAction from its constructor and exposes them read-only, and the
' delegates fix the (sender, e) signature that handlers must match. Option Strict applies to this
' file, and the DBNull writes still compile because the DataRow indexer takes an Object, so no
' narrowing conversion happens.
Option Explicit On
Option Strict On

Partial Public Class BookkeepingDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class isvBookkeeping_InvoiceRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Convert.DBNull is the same object as DBNull.Value. The write goes through the DataRow
        ''' indexer with a DataColumn key, so the table raises its column-changing and row-changing
        ''' events. If the column disallows nulls or is read-only, the write throws instead of
        ''' clearing the value.
        ''' </summary>
        Public Sub Setpretence_UniIdNull()
            ' For example, on an Unchanged row outside BeginEdit, this write moves RowState to
            ' Modified, and Ispretence_UniIdNull then returns True. RejectChanges brings the
            ' earlier value back. Inside BeginEdit, the DBNull stays a proposed value until
            ' EndEdit commits it or CancelEdit drops it.
            Me(Me.tableisvBookkeeping_Invoice.pretence_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True only when the stored value is DBNull. A zero, False or any other stored
        ''' value, however empty it looks, counts as present and gives False.
        ''' </summary>
        Public Function Ispretence_TechIdNull() As Boolean
            ' DataRow.IsNull reads the default row version. During an edit that is the proposed
            ' value, so a null set after BeginEdit is already reported here. On a deleted row the
            ' current version cannot be read, and the call throws instead of answering.
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.pretence_TechIdColumn)
        End Function
        
        ''' <summary>
        ''' Partner of Ispretence_TechIdNull. Every Set...Null in this class writes exactly one
        ''' column and leaves the others unchanged, so clearing TechId does not touch UniId or any
        ''' other pretence_ column.
        ''' </summary>
        Public Sub Setpretence_TechIdNull()
            Me(Me.tableisvBookkeeping_Invoice.pretence_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null here is a separate state from any stored value, whatever the column's data type.
        ''' DBNull cannot be cast to a value type such as Integer or Boolean without throwing, so
        ''' code that reads this column should test this function first.
        ''' </summary>
        Public Function Ispretence_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.pretence_SysActiveColumn)
        End Function
        
        ''' <summary>
        ''' Clearing this column only changes the stored value. Nothing in this class filters rows
        ''' by this column or by any other column.
        ''' </summary>
        Public Sub Setpretence_SysActiveNull()
            Me(Me.tableisvBookkeeping_Invoice.pretence_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Member names follow the pattern Is&lt;column&gt;Null and Set&lt;column&gt;Null. The
        ''' doubled prefix therefore belongs to the column name itself and does not point to a
        ''' second table: the column still comes from tableisvBookkeeping_Invoice.
        ''' </summary>
        Public Function Ispretence_pretencetype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.pretence_pretencetype_UniIdColumn)
        End Function
        
        ''' <summary>
        ''' Like every setter here, this returns nothing and does not report whether the column was
        ''' already null. Setting an already null column to DBNull again still goes through the
        ''' indexer and its change events.
        ''' </summary>
        Public Sub Setpretence_pretencetype_UniIdNull()
            Me(Me.tableisvBookkeeping_Invoice.pretence_pretencetype_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A name column that is null has no value at all. It is not the same as a stored text
        ''' value, so display code that needs text has to handle the True case itself.
        ''' </summary>
        Public Function Ispretence_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.pretence_NameColumn)
        End Function
        
        Public Sub Setpretence_NameNull()
            Me(Me.tableisvBookkeeping_Invoice.pretence_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Each of the four ledger-number columns (Interior, EU, NonEU, VAT) has its own pair of
        ''' helpers. Testing one of them says nothing about the other three.
        ''' </summary>
        Public Function Ispretence_LedgerNumInteriorNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.pretence_LedgerNumInteriorColumn)
        End Function
        
        ''' <summary>
        ''' Clears only the interior ledger number. If the EU and NonEU columns of the same row
        ''' should change as well, each needs its own setter call.
        ''' </summary>
        Public Sub Setpretence_LedgerNumInteriorNull()
            Me(Me.tableisvBookkeeping_Invoice.pretence_LedgerNumInteriorColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Ispretence_LedgerNumEUNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.pretence_LedgerNumEUColumn)
        End Function
        
        Public Sub Setpretence_LedgerNumEUNull()
            Me(Me.tableisvBookkeeping_Invoice.pretence_LedgerNumEUColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks the NonEU ledger column alone. A row can be null here while its Interior and EU
        ''' columns hold values, because no helper ties the columns together.
        ''' </summary>
        Public Function Ispretence_LedgerNumNonEUNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.pretence_LedgerNumNonEUColumn)
        End Function
        
        Public Sub Setpretence_LedgerNumNonEUNull()
            Me(Me.tableisvBookkeeping_Invoice.pretence_LedgerNumNonEUColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Ispretence_LedgerNumVATNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.pretence_LedgerNumVATColumn)
        End Function
        
        ''' <summary>
        ''' This is the last ledger-number setter. Like the others, it fails with an exception
        ''' rather than silently if the schema marks the column as non-nullable.
        ''' </summary>
        Public Sub Setpretence_LedgerNumVATNull()
            Me(Me.tableisvBookkeeping_Invoice.pretence_LedgerNumVATColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The check reads the current or proposed value in this row only. It does not look at
        ''' related rows or at any other table in the DataSet.
        ''' </summary>
        Public Function Ispretence_CenterViewNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.pretence_CenterViewColumn)
        End Function
        
        Public Sub Setpretence_CenterViewNull()
            Me(Me.tableisvBookkeeping_Invoice.pretence_CenterViewColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Ispretence_PlantCodeNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.pretence_PlantCodeColumn)
        End Function
        
        Public Sub Setpretence_PlantCodeNull()
            Me(Me.tableisvBookkeeping_Invoice.pretence_PlantCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The pretence_Package column follows the same rule as the rest of its group: null and any
        ''' stored value are told apart only through this function.
        ''' </summary>
        Public Function Ispretence_PackageNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.pretence_PackageColumn)
        End Function
        
        Public Sub Setpretence_PackageNull()
            Me(Me.tableisvBookkeeping_Invoice.pretence_PackageColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' From here the pairs work on vat_-prefixed columns. These are still columns of the
        ''' invoice table, reached through the same tableisvBookkeeping_Invoice field, not a
        ''' separate table.
        ''' </summary>
        Public Function Isvat_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.vat_UniIdColumn)
        End Function
        
        ''' <summary>
        ''' Clearing vat_UniId here does not clear any other vat_ column. vat_Name, vat_Multiply and
        ''' the rest keep their values unless their own setters are called.
        ''' </summary>
        Public Sub Setvat_UniIdNull()
            Me(Me.tableisvBookkeeping_Invoice.vat_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isvat_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.vat_TechIdColumn)
        End Function
        
        Public Sub Setvat_TechIdNull()
            Me(Me.tableisvBookkeeping_Invoice.vat_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isvat_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.vat_SysActiveColumn)
        End Function
        
        Public Sub Setvat_SysActiveNull()
            Me(Me.tableisvBookkeeping_Invoice.vat_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isvat_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.vat_NameColumn)
        End Function
        
        Public Sub Setvat_NameNull()
            Me(Me.tableisvBookkeeping_Invoice.vat_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A stored zero multiplier gives False here, and only DBNull gives True. Code that
        ''' multiplies with this column must therefore handle the null case on its own path, not
        ''' treat it as zero.
        ''' </summary>
        Public Function Isvat_MultiplyNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.vat_MultiplyColumn)
        End Function
        
        ''' <summary>
        ''' Once this column is cleared, any arithmetic on the row's multiplier must check
        ''' Isvat_MultiplyNull first, because reading the column gives DBNull rather than a number.
        ''' </summary>
        Public Sub Setvat_MultiplyNull()
            Me(Me.tableisvBookkeeping_Invoice.vat_MultiplyColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The curr_ group starts here. curr_UniId is a separate column from currrate_curr_UniId
        ''' below, and clearing one never affects the other.
        ''' </summary>
        Public Function Iscurr_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.curr_UniIdColumn)
        End Function
        
        Public Sub Setcurr_UniIdNull()
            Me(Me.tableisvBookkeeping_Invoice.curr_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscurr_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.curr_SysActiveColumn)
        End Function
        
        Public Sub Setcurr_SysActiveNull()
            Me(Me.tableisvBookkeeping_Invoice.curr_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscurr_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.curr_NameColumn)
        End Function
        
        Public Sub Setcurr_NameNull()
            Me(Me.tableisvBookkeeping_Invoice.curr_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscurr_LongNameNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.curr_LongNameColumn)
        End Function
        
        Public Sub Setcurr_LongNameNull()
            Me(Me.tableisvBookkeeping_Invoice.curr_LongNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Like vat_Multiply, a zero stored in curr_Cent is a real value and gives False. Only
        ''' DBNull gives True.
        ''' </summary>
        Public Function Iscurr_CentNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.curr_CentColumn)
        End Function
        
        Public Sub Setcurr_CentNull()
            Me(Me.tableisvBookkeeping_Invoice.curr_CentColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The currrate_ columns are separate from the curr_ columns. Nothing in these helpers
        ''' keeps currrate_curr_UniId in step with curr_UniId, so any consistency between them is up
        ''' to callers.
        ''' </summary>
        Public Function Iscurrrate_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.currrate_UniIdColumn)
        End Function
        
        Public Sub Setcurrrate_UniIdNull()
            Me(Me.tableisvBookkeeping_Invoice.currrate_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscurrrate_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.currrate_SysActiveColumn)
        End Function
        
        Public Sub Setcurrrate_SysActiveNull()
            Me(Me.tableisvBookkeeping_Invoice.currrate_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscurrrate_curr_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.currrate_curr_UniIdColumn)
        End Function
        
        Public Sub Setcurrrate_curr_UniIdNull()
            Me(Me.tableisvBookkeeping_Invoice.currrate_curr_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A null date means no value at all, not a default date such as DateTime.MinValue. Any
        ''' DateTime stored in the column makes this return False.
        ''' </summary>
        Public Function Iscurrrate_DateNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.currrate_DateColumn)
        End Function
        
        Public Sub Setcurrrate_DateNull()
            Me(Me.tableisvBookkeeping_Invoice.currrate_DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Rate and Amount each have their own null flag. A row can carry a rate with a null
        ''' amount, or the other way round, and this function tests only the rate.
        ''' </summary>
        Public Function Iscurrrate_RateNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.currrate_RateColumn)
        End Function
        
        Public Sub Setcurrrate_RateNull()
            Me(Me.tableisvBookkeeping_Invoice.currrate_RateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscurrrate_AmountNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.currrate_AmountColumn)
        End Function
        
        ''' <summary>
        ''' Clears the amount without touching currrate_Rate. Code that expects both to be null
        ''' together must call both setters.
        ''' </summary>
        Public Sub Setcurrrate_AmountNull()
            Me(Me.tableisvBookkeeping_Invoice.currrate_AmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The client_ group is the largest, with 41 pairs. They all work on the invoice table's
        ''' client_-prefixed columns, not on a separate client table.
        ''' </summary>
        Public Function Isclient_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.client_UniIdColumn)
        End Function
        
        Public Sub Setclient_UniIdNull()
            Me(Me.tableisvBookkeeping_Invoice.client_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.client_TechIdColumn)
        End Function
        
        Public Sub Setclient_TechIdNull()
            Me(Me.tableisvBookkeeping_Invoice.client_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.client_SysActiveColumn)
        End Function
        
        Public Sub Setclient_SysActiveNull()
            Me(Me.tableisvBookkeeping_Invoice.client_SysActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' client_office_TechId is a different column from office_TechId further down. Clearing
        ''' either one leaves the other as it was.
        ''' </summary>
        Public Function Isclient_office_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.client_office_TechIdColumn)
        End Function
        
        Public Sub Setclient_office_TechIdNull()
            Me(Me.tableisvBookkeeping_Invoice.client_office_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests only client_user_TechId. No helper in this class derives it from another column or
        ''' checks it against another column.
        ''' </summary>
        Public Function Isclient_user_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.client_user_TechIdColumn)
        End Function
        
        Public Sub Setclient_user_TechIdNull()
            Me(Me.tableisvBookkeeping_Invoice.client_user_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_clienttype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.client_clienttype_UniIdColumn)
        End Function
        
        Public Sub Setclient_clienttype_UniIdNull()
            Me(Me.tableisvBookkeeping_Invoice.client_clienttype_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_country_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.client_country_UniIdColumn)
        End Function
        
        Public Sub Setclient_country_UniIdNull()
            Me(Me.tableisvBookkeeping_Invoice.client_country_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The column name is used as it stands. Like every other check here, it is a plain DBNull
        ''' test on one column.
        ''' </summary>
        Public Function Isclient_trag_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.client_trag_UniIdColumn)
        End Function
        
        Public Sub Setclient_trag_UniIdNull()
            Me(Me.tableisvBookkeeping_Invoice.client_trag_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_NameNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.client_NameColumn)
        End Function
        
        Public Sub Setclient_NameNull()
            Me(Me.tableisvBookkeeping_Invoice.client_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_CompressedNameNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.client_CompressedNameColumn)
        End Function
        
        Public Sub Setclient_CompressedNameNull()
            Me(Me.tableisvBookkeeping_Invoice.client_CompressedNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_CodeNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.client_CodeColumn)
        End Function
        
        Public Sub Setclient_CodeNull()
            Me(Me.tableisvBookkeeping_Invoice.client_CodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_DateNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.client_DateColumn)
        End Function
        
        Public Sub Setclient_DateNull()
            Me(Me.tableisvBookkeeping_Invoice.client_DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Both this column and client_ClientBookingCode have their own pairs. Clearing one never
        ''' clears the other.
        ''' </summary>
        Public Function Isclient_KeepBookingClientCodeNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.client_KeepBookingClientCodeColumn)
        End Function
        
        Public Sub Setclient_KeepBookingClientCodeNull()
            Me(Me.tableisvBookkeeping_Invoice.client_KeepBookingClientCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' client_Active is a different column from client_SysActive above. The two can be null
        ''' independently, so each must be tested with its own function.
        ''' </summary>
        Public Function Isclient_ActiveNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.client_ActiveColumn)
        End Function
        
        Public Sub Setclient_ActiveNull()
            Me(Me.tableisvBookkeeping_Invoice.client_ActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_TAXNumberNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.client_TAXNumberColumn)
        End Function
        
        Public Sub Setclient_TAXNumberNull()
            Me(Me.tableisvBookkeeping_Invoice.client_TAXNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_BankNameNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.client_BankNameColumn)
        End Function
        
        Public Sub Setclient_BankNameNull()
            Me(Me.tableisvBookkeeping_Invoice.client_BankNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' client_Client and client_Supplier are separate columns with separate null states. A row
        ''' may be null in one and hold a value in the other.
        ''' </summary>
        Public Function Isclient_ClientNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.client_ClientColumn)
        End Function
        
        Public Sub Setclient_ClientNull()
            Me(Me.tableisvBookkeeping_Invoice.client_ClientColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_SupplierNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.client_SupplierColumn)
        End Function
        
        Public Sub Setclient_SupplierNull()
            Me(Me.tableisvBookkeeping_Invoice.client_SupplierColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_ClientBookingCodeNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.client_ClientBookingCodeColumn)
        End Function
        
        Public Sub Setclient_ClientBookingCodeNull()
            Me(Me.tableisvBookkeeping_Invoice.client_ClientBookingCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_SupplierBookingCodeNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.client_SupplierBookingCodeColumn)
        End Function
        
        Public Sub Setclient_SupplierBookingCodeNull()
            Me(Me.tableisvBookkeeping_Invoice.client_SupplierBookingCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The Organizer and Reseller column families, each with Agent, Consignee and Mixed
        ''' variants, all have their own pair. None of these methods reads or writes more than one
        ''' of them.
        ''' </summary>
        Public Function Isclient_OrganizerNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.client_OrganizerColumn)
        End Function
        
        Public Sub Setclient_OrganizerNull()
            Me(Me.tableisvBookkeeping_Invoice.client_OrganizerColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_ResellerNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.client_ResellerColumn)
        End Function
        
        Public Sub Setclient_ResellerNull()
            Me(Me.tableisvBookkeeping_Invoice.client_ResellerColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_OrganizerAgentNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.client_OrganizerAgentColumn)
        End Function
        
        Public Sub Setclient_OrganizerAgentNull()
            Me(Me.tableisvBookkeeping_Invoice.client_OrganizerAgentColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_OrganizerConsigneeNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.client_OrganizerConsigneeColumn)
        End Function
        
        Public Sub Setclient_OrganizerConsigneeNull()
            Me(Me.tableisvBookkeeping_Invoice.client_OrganizerConsigneeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_OrganizerMixedNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.client_OrganizerMixedColumn)
        End Function
        
        Public Sub Setclient_OrganizerMixedNull()
            Me(Me.tableisvBookkeeping_Invoice.client_OrganizerMixedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_ResellerAgentNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.client_ResellerAgentColumn)
        End Function
        
        Public Sub Setclient_ResellerAgentNull()
            Me(Me.tableisvBookkeeping_Invoice.client_ResellerAgentColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_ResellerConsigneeNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.client_ResellerConsigneeColumn)
        End Function
        
        Public Sub Setclient_ResellerConsigneeNull()
            Me(Me.tableisvBookkeeping_Invoice.client_ResellerConsigneeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_ResellerMixedNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.client_ResellerMixedColumn)
        End Function
        
        Public Sub Setclient_ResellerMixedNull()
            Me(Me.tableisvBookkeeping_Invoice.client_ResellerMixedColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_RepresentationNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.client_RepresentationColumn)
        End Function
        
        Public Sub Setclient_RepresentationNull()
            Me(Me.tableisvBookkeeping_Invoice.client_RepresentationColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' client_client_TechId is a separate column from client_TechId above. Because of the
        ''' naming rule, its methods repeat the client prefix twice.
        ''' </summary>
        Public Function Isclient_client_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.client_client_TechIdColumn)
        End Function
        
        Public Sub Setclient_client_TechIdNull()
            Me(Me.tableisvBookkeeping_Invoice.client_client_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_CommentNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.client_CommentColumn)
        End Function
        
        Public Sub Setclient_CommentNull()
            Me(Me.tableisvBookkeeping_Invoice.client_CommentColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' B2C and B2B are independent columns. Both, neither or one of them can be null, and this
        ''' function reports only on B2C.
        ''' </summary>
        Public Function Isclient_B2CNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.client_B2CColumn)
        End Function
        
        Public Sub Setclient_B2CNull()
            Me(Me.tableisvBookkeeping_Invoice.client_B2CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_B2BNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.client_B2BColumn)
        End Function
        
        Public Sub Setclient_B2BNull()
            Me(Me.tableisvBookkeeping_Invoice.client_B2BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_ContactNameNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.client_ContactNameColumn)
        End Function
        
        Public Sub Setclient_ContactNameNull()
            Me(Me.tableisvBookkeeping_Invoice.client_ContactNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_ContactPhoneNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.client_ContactPhoneColumn)
        End Function
        
        Public Sub Setclient_ContactPhoneNull()
            Me(Me.tableisvBookkeeping_Invoice.client_ContactPhoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_DeliveredNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.client_DeliveredColumn)
        End Function
        
        Public Sub Setclient_DeliveredNull()
            Me(Me.tableisvBookkeeping_Invoice.client_DeliveredColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The column name is used unchanged. The function is still a single DBNull test on the
        ''' invoice row.
        ''' </summary>
        Public Function Isclient_airline_BSPCodeNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.client_airline_BSPCodeColumn)
        End Function
        
        Public Sub Setclient_airline_BSPCodeNull()
            Me(Me.tableisvBookkeeping_Invoice.client_airline_BSPCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_PCCNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.client_PCCColumn)
        End Function
        
        Public Sub Setclient_PCCNull()
            Me(Me.tableisvBookkeeping_Invoice.client_PCCColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' CustomDeadline and CustomDeadlineDays are separate columns. Clearing the deadline with
        ''' its setter leaves the day count as it was, and the reverse is also true.
        ''' </summary>
        Public Function Isclient_CustomDeadlineNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.client_CustomDeadlineColumn)
        End Function
        
        Public Sub Setclient_CustomDeadlineNull()
            Me(Me.tableisvBookkeeping_Invoice.client_CustomDeadlineColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_CustomDeadlineDaysNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.client_CustomDeadlineDaysColumn)
        End Function
        
        ''' <summary>
        ''' Clears only the day-count column. Code that treats the two deadline columns as one
        ''' setting has to clear both itself.
        ''' </summary>
        Public Sub Setclient_CustomDeadlineDaysNull()
            Me(Me.tableisvBookkeeping_Invoice.client_CustomDeadlineDaysColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Isclient_GuideNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.client_GuideColumn)
        End Function
        
        Public Sub Setclient_GuideNull()
            Me(Me.tableisvBookkeeping_Invoice.client_GuideColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The remaining pairs address paymode_, office_, cashreg_ and inv_ columns of the same
        ''' table, reached through the same field as all the others.
        ''' </summary>
        Public Function Ispaymode_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.paymode_UniIdColumn)
        End Function
        
        Public Sub Setpaymode_UniIdNull()
            Me(Me.tableisvBookkeeping_Invoice.paymode_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' office_TechId is separate from client_office_TechId above. Only this column is tested
        ''' here.
        ''' </summary>
        Public Function Isoffice_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.office_TechIdColumn)
        End Function
        
        Public Sub Setoffice_TechIdNull()
            Me(Me.tableisvBookkeeping_Invoice.office_TechIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function Iscashreg_cashregtype_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.cashreg_cashregtype_UniIdColumn)
        End Function
        
        Public Sub Setcashreg_cashregtype_UniIdNull()
            Me(Me.tableisvBookkeeping_Invoice.cashreg_cashregtype_UniIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests the paymode_NameHun column alone. paymode_UniId keeps its own null state.
        ''' </summary>
        Public Function Ispaymode_NameHunNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.paymode_NameHunColumn)
        End Function
        
        Public Sub Setpaymode_NameHunNull()
            Me(Me.tableisvBookkeeping_Invoice.paymode_NameHunColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A stored zero discount gives False, and only DBNull gives True. Totals that use this
        ''' column therefore need a separate branch for the null case.
        ''' </summary>
        Public Function Isinv_DiscountNull() As Boolean
            Return Me.IsNull(Me.tableisvBookkeeping_Invoice.inv_DiscountColumn)
        End Function
        
        ''' <summary>
        ''' This is the last helper pair in the row class. Like the rest, it writes one column of
        ''' the current row through the indexer, with the same event and exception behavior as the
        ''' first setter.
        ''' </summary>
        Public Sub Setinv_DiscountNull()
            Me(Me.tableisvBookkeeping_Invoice.inv_DiscountColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class isvBookkeeping_InvoiceRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Assigned only in the constructor, and nothing in this class assigns it again. Every
        ''' handler that receives the same argument object therefore sees the same row reference.
        ''' </summary>
        Private eventRow As isvBookkeeping_InvoiceRow
        
        ''' <summary>
        ''' Holds the DataRowAction passed in at construction. It is read back unchanged through the
        ''' Action property.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores both arguments without checking them. A Nothing row is kept as is, and Row then
        ''' returns Nothing. For example, New(r, DataRowAction.Change) produces an object whose Row
        ''' is r and whose Action is Change.
        ''' </summary>
        Public Sub New(ByVal row As isvBookkeeping_InvoiceRow, ByVal action As Global.System.Data.DataRowAction)
            ' Calls the EventArgs base constructor before the fields are filled in. EventArgs
            ' itself adds no data.
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the stored reference, not a copy. Writing through it, for example by calling one
        ''' of the Set...Null helpers, changes the actual row in its table.
        ''' </summary>
        Public ReadOnly Property Row() As isvBookkeeping_InvoiceRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' DataRowAction is a flags enumeration. Handlers should compare against its members, such
        ''' as Add, Change, Delete, Commit or Rollback, to tell what happened to the row.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' This is the first of 21 handler delegates, one per typed row event. Each takes the sender as
    ''' Object, plus an argument type named after its table.
    ''' </summary>
    Public Delegate Sub istBookKeepingConfigRowChangeEventHandler(ByVal sender As Object, ByVal e As istBookKeepingConfigRowChangeEvent)
    
    Public Delegate Sub istCashReceiptRowChangeEventHandler(ByVal sender As Object, ByVal e As istCashReceiptRowChangeEvent)
    
    Public Delegate Sub istCashRegisterRowChangeEventHandler(ByVal sender As Object, ByVal e As istCashRegisterRowChangeEvent)
    
    Public Delegate Sub istCenterRowChangeEventHandler(ByVal sender As Object, ByVal e As istCenterRowChangeEvent)
    
    Public Delegate Sub istCountryRowChangeEventHandler(ByVal sender As Object, ByVal e As istCountryRowChangeEvent)
    
    ''' <summary>
    ''' The delegates are types, so the order in which they are declared has no effect. They can be
    ''' moved within the class without changing behavior.
    ''' </summary>
    Public Delegate Sub istCurrencyRateRowChangeEventHandler(ByVal sender As Object, ByVal e As istCurrencyRateRowChangeEvent)
    
    Public Delegate Sub istCurrencyRowChangeEventHandler(ByVal sender As Object, ByVal e As istCurrencyRowChangeEvent)
    
    Public Delegate Sub istDeliveredElementsRowChangeEventHandler(ByVal sender As Object, ByVal e As istDeliveredElementsRowChangeEvent)
    
    Public Delegate Sub istInvoiceDetailRowChangeEventHandler(ByVal sender As Object, ByVal e As istInvoiceDetailRowChangeEvent)
    
    ''' <summary>
    ''' The signature only decides which handlers can be attached. It says nothing about when, or
    ''' how often, the matching event is raised.
    ''' </summary>
    Public Delegate Sub istInvoiceRowChangeEventHandler(ByVal sender As Object, ByVal e As istInvoiceRowChangeEvent)
    
    Public Delegate Sub istInvoiceVATRowChangeEventHandler(ByVal sender As Object, ByVal e As istInvoiceVATRowChangeEvent)
    
    Public Delegate Sub istPretenceRowChangeEventHandler(ByVal sender As Object, ByVal e As istPretenceRowChangeEvent)
    
    Public Delegate Sub istRealizeServiceRowChangeEventHandler(ByVal sender As Object, ByVal e As istRealizeServiceRowChangeEvent)
    
    Public Delegate Sub istReservationRowChangeEventHandler(ByVal sender As Object, ByVal e As istReservationRowChangeEvent)
    
    Public Delegate Sub istSupplierDetailRowChangeEventHandler(ByVal sender As Object, ByVal e As istSupplierDetailRowChangeEvent)
    
    Public Delegate Sub istSupplierRowChangeEventHandler(ByVal sender As Object, ByVal e As istSupplierRowChangeEvent)
    
    ''' <summary>
    ''' From here the isv-prefixed delegates follow the same (sender, e) shape as the ist-prefixed
    ''' ones above.
    ''' </summary>
    Public Delegate Sub isvBookkeeping_CashReceiptRowChangeEventHandler(ByVal sender As Object, ByVal e As isvBookkeeping_CashReceiptRowChangeEvent)
    
    Public Delegate Sub isvBookkeeping_InsuranceInvoiceRowChangeEventHandler(ByVal sender As Object, ByVal e As isvBookkeeping_InsuranceInvoiceRowChangeEvent)
    
    Public Delegate Sub isvBookkeeping_InvoiceCreditedRowChangeEventHandler(ByVal sender As Object, ByVal e As isvBookkeeping_InvoiceCreditedRowChangeEvent)
    
    ''' <summary>
    ''' This is the only delegate whose argument type is defined in this code. That type inherits
    ''' EventArgs, so VB's relaxed delegate conversion also lets a method taking (Object, EventArgs)
    ''' be bound to it.
    ''' </summary>
    Public Delegate Sub isvBookkeeping_InvoiceRowChangeEventHandler(ByVal sender As Object, ByVal e As isvBookkeeping_InvoiceRowChangeEvent)
    
    ''' <summary>
    ''' This is the last handler delegate. Like the others, it is nested inside BookkeepingDS, so
    ''' code outside the class refers to it through the BookkeepingDS name.
    ''' </summary>
    Public Delegate Sub isvBookkeeping_SupplierRowChangeEventHandler(ByVal sender As Object, ByVal e As isvBookkeeping_SupplierRowChangeEvent)
End Class
