' Provides typed access to one table of bookkeeping configuration settings inside the
' BookkeepingDS dataset. The table class takes the base DataTable's row-changing and row-deleting
' notifications and re-raises them as events that carry an istBookKeepingConfigRow. It also offers
' a helper that removes a row. Each row caches its owning table when it is built, then reads and
' writes every field through that table's column objects, so a row works only inside an
' istBookKeepingConfigDataTable. Most getters turn a failed cast, such as reading a DBNull cell,
' into a StrongTypingException. The integer getter and one string getter let the raw
' InvalidCastException through.
Option Strict Off
Option Explicit On

Partial Public Class BookkeepingDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class istBookKeepingConfigDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Raised from OnRowDeleting below, before the row is marked deleted, so handlers can still
        ''' read its current values through the typed properties.
        ''' </summary>
        Public Event istBookKeepingConfigRowDeleting As istBookKeepingConfigRowChangeEventHandler
        
        ''' <summary>
        ''' Runs the base handler first, which raises the untyped DataTable.RowChanging event, and
        ''' only then raises the typed event. If an untyped handler throws, the typed event is
        ''' skipped and the pending change is abandoned.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            ' The cast requires every row in this table to be an istBookKeepingConfigRow; any
            ' other row type throws InvalidCastException before a typed handler runs. e.Action is
            ' passed through unchanged, so handlers can tell an add from a change or a commit.
            RaiseEvent istBookKeepingConfigRowChanging(Me, New istBookKeepingConfigRowChangeEvent(CType(e.Row,istBookKeepingConfigRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Fires after the row's state has become Deleted. Typed properties read the current
        ''' version, and reading a deleted row's current values throws
        ''' DeletedRowInaccessibleException, so handlers of this event must ask for the Original
        ''' version explicitly.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent istBookKeepingConfigRowDeleted(Me, New istBookKeepingConfigRowChangeEvent(CType(e.Row,istBookKeepingConfigRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Fires while the row still holds its current values, the last point where typed handlers
        ''' can inspect them. As in OnRowChanging, the base event is raised before the typed one.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent istBookKeepingConfigRowDeleting(Me, New istBookKeepingConfigRowChangeEvent(CType(e.Row,istBookKeepingConfigRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection at once instead of leaving it marked
        ''' Deleted. The row ends up Detached, so a later data adapter update has no deletion to
        ''' send for it, unlike a call to the row's Delete method.
        ''' </summary>
        Public Sub RemoveistBookKeepingConfigRow(ByVal row As istBookKeepingConfigRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class istBookKeepingConfigRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Friend, so rows can only be built inside this assembly from a DataRowBuilder. The typed
        ''' table reference is cached here once because every property below looks up its column
        ''' object through it.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' If Me.Table were any other table type this cast would throw, so no
            ' istBookKeepingConfigRow can be built for a different table.
            Me.tableistBookKeepingConfig = CType(Me.Table,istBookKeepingConfigDataTable)
        End Sub
        
        ''' <summary>
        ''' Has no DBNull handling. When the cell holds DBNull, the CType conversion to Integer
        ''' fails and the caller receives the plain InvalidCastException rather than a
        ''' StrongTypingException.
        ''' </summary>
        Public Property bookcfg_UniId() As Integer
            Get
                Return CType(Me(Me.tableistBookKeepingConfig.bookcfg_UniIdColumn),Integer)
            End Get
            Set
                ' Writes straight into the row's current values. On an attached row this runs the
                ' table's change notifications, including OnRowChanging above with Action Change,
                ' unless the row is inside BeginEdit; in that case they wait for EndEdit.
                Me(Me.tableistBookKeepingConfig.bookcfg_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reading a Boolean flag never defaults a missing value to False. A DBNull cell ends in
        ''' the exception below, so callers must know the cell is filled before reading it.
        ''' </summary>
        Public Property bookcfg_Customer() As Boolean
            Get
                Try 
                    ' The stored object is converted back to the column's type. When the cell
                    ' holds DBNull that conversion fails, and the catch wraps the
                    ' InvalidCastException so the original error stays available as the inner
                    ' exception.
                    Return CType(Me(Me.tableistBookKeepingConfig.bookcfg_CustomerColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    ' The catch handles only InvalidCastException, so any failed conversion is
                    ' reported under this DBNull message. Other exceptions, such as
                    ' DeletedRowInaccessibleException from reading a deleted row, pass through
                    ' unchanged.
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' The Boolean is boxed into the cell, so this setter can never store DBNull.
                ' Putting DBNull back requires writing DBNull.Value through the row indexer
                ' directly.
                Me(Me.tableistBookKeepingConfig.bookcfg_CustomerColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Only a DBNull cell reaches the StrongTypingException path; a stored string of any
        ''' length, including zero, is returned as it is.
        ''' </summary>
        Public Property bookcfg_Customer_T() As String
            Get
                Try 
                    Return CType(Me(Me.tableistBookKeepingConfig.bookcfg_Customer_TColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' No length or format check happens in the setter. Any limit, such as a MaxLength
                ' set on the column, is enforced by the DataColumn when the value is stored.
                Me(Me.tableistBookKeepingConfig.bookcfg_Customer_TColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Read the same way as bookcfg_Customer. Nothing in the row ties this flag to
        ''' bookcfg_Customer or bookcfg_Customer_T, so any combination of the three values can be
        ''' stored.
        ''' </summary>
        Public Property bookcfg_Customer_Else() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistBookKeepingConfig.bookcfg_Customer_ElseColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistBookKeepingConfig.bookcfg_Customer_ElseColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Heads a group of one flag and three string columns sharing the Advance prefix. Each
        ''' member is a separate column with its own DBNull check, so one can hold DBNull while its
        ''' neighbours hold values.
        ''' </summary>
        Public Property bookcfg_Advance() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistBookKeepingConfig.bookcfg_AdvanceColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistBookKeepingConfig.bookcfg_AdvanceColumn) = value
            End Set
        End Property
        
        Public Property bookcfg_Advance_T() As String
            Get
                Try 
                    Return CType(Me(Me.tableistBookKeepingConfig.bookcfg_Advance_TColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistBookKeepingConfig.bookcfg_Advance_TColumn) = value
            End Set
        End Property
        
        Public Property bookcfg_Advance_K() As String
            Get
                Try 
                    Return CType(Me(Me.tableistBookKeepingConfig.bookcfg_Advance_KColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistBookKeepingConfig.bookcfg_Advance_KColumn) = value
            End Set
        End Property
        
        Public Property bookcfg_Advance_AFA() As String
            Get
                Try 
                    Return CType(Me(Me.tableistBookKeepingConfig.bookcfg_Advance_AFAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistBookKeepingConfig.bookcfg_Advance_AFAColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The External flags match the Customer and Advance groups in shape but live in their own
        ''' columns. No property here copies or compares values between the internal and external
        ''' groups.
        ''' </summary>
        Public Property bookcfg_ExternalCustomer() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistBookKeepingConfig.bookcfg_ExternalCustomerColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistBookKeepingConfig.bookcfg_ExternalCustomerColumn) = value
            End Set
        End Property
        
        Public Property bookcfg_ExternalCustomer_T() As String
            Get
                Try 
                    Return CType(Me(Me.tableistBookKeepingConfig.bookcfg_ExternalCustomer_TColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistBookKeepingConfig.bookcfg_ExternalCustomer_TColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Just another guarded string column. Nothing in the row derives it from
        ''' bookcfg_ExternalCustomer_T or checks that the two agree.
        ''' </summary>
        Public Property bookcfg_ExternalCustomerRepr_T() As String
            Get
                Try 
                    Return CType(Me(Me.tableistBookKeepingConfig.bookcfg_ExternalCustomerRepr_TColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistBookKeepingConfig.bookcfg_ExternalCustomerRepr_TColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Starts the external counterpart of the Advance group, with the same flag, _T, _K and
        ''' _AFA layout plus a Repr_T column. A caller filling this group must set each of the five
        ''' columns separately.
        ''' </summary>
        Public Property bookcfg_ExternalAdvance() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistBookKeepingConfig.bookcfg_ExternalAdvanceColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistBookKeepingConfig.bookcfg_ExternalAdvanceColumn) = value
            End Set
        End Property
        
        Public Property bookcfg_ExternalAdvance_T() As String
            Get
                Try 
                    Return CType(Me(Me.tableistBookKeepingConfig.bookcfg_ExternalAdvance_TColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistBookKeepingConfig.bookcfg_ExternalAdvance_TColumn) = value
            End Set
        End Property
        
        Public Property bookcfg_ExternalAdvance_K() As String
            Get
                Try 
                    Return CType(Me(Me.tableistBookKeepingConfig.bookcfg_ExternalAdvance_KColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistBookKeepingConfig.bookcfg_ExternalAdvance_KColumn) = value
            End Set
        End Property
        
        Public Property bookcfg_ExternalAdvance_AFA() As String
            Get
                Try 
                    Return CType(Me(Me.tableistBookKeepingConfig.bookcfg_ExternalAdvance_AFAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistBookKeepingConfig.bookcfg_ExternalAdvance_AFAColumn) = value
            End Set
        End Property
        
        Public Property bookcfg_ExternalAdvanceRepr_T() As String
            Get
                Try 
                    Return CType(Me(Me.tableistBookKeepingConfig.bookcfg_ExternalAdvanceRepr_TColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistBookKeepingConfig.bookcfg_ExternalAdvanceRepr_TColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unlike the Customer and Advance groups, the Supplier group has a single string column,
        ''' and that column's getter behaves differently, as described below.
        ''' </summary>
        Public Property bookcfg_Supplier() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistBookKeepingConfig.bookcfg_SupplierColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistBookKeepingConfig.bookcfg_SupplierColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This getter has no Try block, so a DBNull cell surfaces as the raw InvalidCastException
        ''' from CType, just as with bookcfg_UniId. Callers that catch StrongTypingException to
        ''' detect missing values will not catch this one.
        ''' </summary>
        Public Property bookcfg_Supplier_T() As String
            Get
                Return CType(Me(Me.tableistBookKeepingConfig.bookcfg_Supplier_TColumn),String)
            End Get
            Set
                Me(Me.tableistBookKeepingConfig.bookcfg_Supplier_TColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The external supplier flag and its text are separate columns. Reading
        ''' bookcfg_ExternalSupplier_T still throws on a DBNull cell even when this flag is False,
        ''' because the flag does not guard the text.
        ''' </summary>
        Public Property bookcfg_ExternalSupplier() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistBookKeepingConfig.bookcfg_ExternalSupplierColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistBookKeepingConfig.bookcfg_ExternalSupplierColumn) = value
            End Set
        End Property
        
        Public Property bookcfg_ExternalSupplier_T() As String
            Get
                Try 
                    Return CType(Me(Me.tableistBookKeepingConfig.bookcfg_ExternalSupplier_TColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistBookKeepingConfig.bookcfg_ExternalSupplier_TColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stands alone, with no companion string column. Since the setter boxes a Boolean, the
        ''' cell holds DBNull only if it was never set and the column supplies no default, or if
        ''' DBNull was written through the indexer.
        ''' </summary>
        Public Property bookcfg_InvoiceOrBookingReference() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistBookKeepingConfig.bookcfg_InvoiceOrBookingReferenceColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistBookKeepingConfig.bookcfg_InvoiceOrBookingReferenceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CheckBefore and CloseAfter are independent flags. Neither property reads the other, so
        ''' setting them in either order leaves the same stored row.
        ''' </summary>
        Public Property bookcfg_CheckBefore() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistBookKeepingConfig.bookcfg_CheckBeforeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistBookKeepingConfig.bookcfg_CheckBeforeColumn) = value
            End Set
        End Property
        
        Public Property bookcfg_CloseAfter() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistBookKeepingConfig.bookcfg_CloseAfterColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' Each setter writes into storage shared by the whole table. DataTable is not safe
                ' for concurrent writes, so rows used from several threads need outside locking.
                Me(Me.tableistBookKeepingConfig.bookcfg_CloseAfterColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Settlement settings come in Interior and Exterior pairs, each a flag plus a text column.
        ''' The pairs share no state and can be set or left DBNull independently.
        ''' </summary>
        Public Property bookcfg_SettlementInterior() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistBookKeepingConfig.bookcfg_SettlementInteriorColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistBookKeepingConfig.bookcfg_SettlementInteriorColumn) = value
            End Set
        End Property
        
        Public Property bookcfg_SettlementInterior_T() As String
            Get
                Try 
                    Return CType(Me(Me.tableistBookKeepingConfig.bookcfg_SettlementInterior_TColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistBookKeepingConfig.bookcfg_SettlementInterior_TColumn) = value
            End Set
        End Property
        
        Public Property bookcfg_SettlementExterior() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistBookKeepingConfig.bookcfg_SettlementExteriorColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistBookKeepingConfig.bookcfg_SettlementExteriorColumn) = value
            End Set
        End Property
        
        Public Property bookcfg_SettlementExterior_T() As String
            Get
                Try 
                    Return CType(Me(Me.tableistBookKeepingConfig.bookcfg_SettlementExterior_TColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistBookKeepingConfig.bookcfg_SettlementExterior_TColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each RegisterBook property is a string column with the standard DBNull guard. Reading a
        ''' group's register book does not consult that group's flag, so a value is returned even
        ''' while the matching flag is False.
        ''' </summary>
        Public Property bookcfg_CustomerRegisterBook() As String
            Get
                Try 
                    Return CType(Me(Me.tableistBookKeepingConfig.bookcfg_CustomerRegisterBookColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistBookKeepingConfig.bookcfg_CustomerRegisterBookColumn) = value
            End Set
        End Property
        
        Public Property bookcfg_ExternalCustomerRegisterBook() As String
            Get
                Try 
                    Return CType(Me(Me.tableistBookKeepingConfig.bookcfg_ExternalCustomerRegisterBookColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistBookKeepingConfig.bookcfg_ExternalCustomerRegisterBookColumn) = value
            End Set
        End Property
        
        Public Property bookcfg_AdvanceRegisterBook() As String
            Get
                Try 
                    Return CType(Me(Me.tableistBookKeepingConfig.bookcfg_AdvanceRegisterBookColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistBookKeepingConfig.bookcfg_AdvanceRegisterBookColumn) = value
            End Set
        End Property
        
        Public Property bookcfg_ExternalAdvanceRegisterBook() As String
            Get
                Try 
                    Return CType(Me(Me.tableistBookKeepingConfig.bookcfg_ExternalAdvanceRegisterBookColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistBookKeepingConfig.bookcfg_ExternalAdvanceRegisterBookColumn) = value
            End Set
        End Property
        
        Public Property bookcfg_SupplierRegisterBook() As String
            Get
                Try 
                    Return CType(Me(Me.tableistBookKeepingConfig.bookcfg_SupplierRegisterBookColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistBookKeepingConfig.bookcfg_SupplierRegisterBookColumn) = value
            End Set
        End Property
        
        Public Property bookcfg_ExternalSupplierRegisterBook() As String
            Get
                Try 
                    Return CType(Me(Me.tableistBookKeepingConfig.bookcfg_ExternalSupplierRegisterBookColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistBookKeepingConfig.bookcfg_ExternalSupplierRegisterBookColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The settlement register books follow the same pattern as the customer, advance and
        ''' supplier ones, giving eight register book columns in all, none checked against another.
        ''' </summary>
        Public Property bookcfg_SettlementInteriorRegisterBook() As String
            Get
                Try 
                    Return CType(Me(Me.tableistBookKeepingConfig.bookcfg_SettlementInteriorRegisterBookColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistBookKeepingConfig.bookcfg_SettlementInteriorRegisterBookColumn) = value
            End Set
        End Property
        
        Public Property bookcfg_SettlementExteriorRegisterBook() As String
            Get
                Try 
                    Return CType(Me(Me.tableistBookKeepingConfig.bookcfg_SettlementExteriorRegisterBookColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistBookKeepingConfig.bookcfg_SettlementExteriorRegisterBookColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The number columns are held as String, so leading zeros and separators survive a round
        ''' trip. No numeric parsing or validation happens when they are set.
        ''' </summary>
        Public Property bookcfg_CustomerFlightTicketNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableistBookKeepingConfig.bookcfg_CustomerFlightTicketNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistBookKeepingConfig.bookcfg_CustomerFlightTicketNumberColumn) = value
            End Set
        End Property
        
        Public Property bookcfg_CustomerTaxNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableistBookKeepingConfig.bookcfg_CustomerTaxNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistBookKeepingConfig.bookcfg_CustomerTaxNumberColumn) = value
            End Set
        End Property
        
        Public Property bookcfg_CustomerRegFeeNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableistBookKeepingConfig.bookcfg_CustomerRegFeeNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistBookKeepingConfig.bookcfg_CustomerRegFeeNumberColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The supplier number columns come in two sets, plain and Out, each covering a flight
        ''' ticket number and a tax number. Each of the four is its own column with no link to the
        ''' others.
        ''' </summary>
        Public Property bookcfg_SupplierFlightTicketNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableistBookKeepingConfig.bookcfg_SupplierFlightTicketNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistBookKeepingConfig.bookcfg_SupplierFlightTicketNumberColumn) = value
            End Set
        End Property
        
        Public Property bookcfg_SupplierTaxNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableistBookKeepingConfig.bookcfg_SupplierTaxNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistBookKeepingConfig.bookcfg_SupplierTaxNumberColumn) = value
            End Set
        End Property
        
        Public Property bookcfg_SupplierOutFlightTicketNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableistBookKeepingConfig.bookcfg_SupplierOutFlightTicketNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistBookKeepingConfig.bookcfg_SupplierOutFlightTicketNumberColumn) = value
            End Set
        End Property
        
        Public Property bookcfg_SupplierOutTaxNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableistBookKeepingConfig.bookcfg_SupplierOutTaxNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' Like every setter here, this one replaces the cell without checking the row
                ' state. On a row already marked Deleted, the DataRow indexer refuses the write
                ' with DeletedRowInaccessibleException.
                Me(Me.tableistBookKeepingConfig.bookcfg_SupplierOutTaxNumberColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
