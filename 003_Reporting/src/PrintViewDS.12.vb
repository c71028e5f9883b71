' Gives typed access to the isvInvoice table of the PrintViewDS data set. The table class creates,
' removes and reports changes on rows as isvInvoiceRow objects, and the row class exposes each
' column as a property of a fixed .NET type. When the table needs a new row it calls
' NewRowFromBuilder. The isvInvoiceRow constructor then stores its owning table, so every property
' can find its column object there. Getters cast the stored object to the property's type, and
' most of them turn the InvalidCastException raised by a DBNull cell into a StrongTypingException.
' Setters write straight into the row, so the base DataTable change events, and the typed events
' re-raised from them, fire as they do for any DataRow edit.
Partial Public Class PrintViewDS
    Inherits System.Data.DataSet

    Partial Public Class isvInvoiceDataTable
        Inherits System.Data.DataTable
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' NewRow on the base table routes through NewRowFromBuilder below, so the object it
        ''' returns is already an isvInvoiceRow and this cast succeeds. The new row is detached, so
        ''' the caller still has to add it to Rows before it belongs to the table.
        ''' </summary>
        Public Overloads Function NewisvInvoiceRow() As isvInvoiceRow
            Return CType(Me.NewRow, isvInvoiceRow)
        End Function

        ''' <summary>
        ''' The base DataTable calls this hook for each row it creates, for example through NewRow.
        ''' Returning the typed class here is what lets every CType to isvInvoiceRow in this table
        ''' succeed.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New isvInvoiceRow(builder)
        End Function

        ''' <summary>
        ''' Must name the same class that NewRowFromBuilder instantiates, because the base DataTable
        ''' asks for this type when it needs the row class of the table.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(isvInvoiceRow)
        End Function

        ''' <summary>
        ''' The base call runs first, so handlers of the plain RowChanged event see the change
        ''' before the typed event does. The typed event then wraps the same row and action; for
        ''' example, an edited value arrives with DataRowAction.Change.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' The event's hidden backing delegate is Nothing while no handler is attached, so the
            ' wrapper argument object is only allocated when something listens.
            If (Not (Me.isvInvoiceRowChangedEvent) Is Nothing) Then
                RaiseEvent isvInvoiceRowChanged(Me, New isvInvoiceRowChangeEvent(CType(e.Row, isvInvoiceRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Pre-change counterpart of OnRowChanged: base handlers run first, then the typed
        ''' isvInvoiceRowChanging event, with the row cast to isvInvoiceRow and the action passed
        ''' through unchanged.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.isvInvoiceRowChangingEvent) Is Nothing) Then
                RaiseEvent isvInvoiceRowChanging(Me, New isvInvoiceRowChangeEvent(CType(e.Row, isvInvoiceRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Raised after the deletion, when the row is in the Deleted state. Reading its typed
        ''' properties in a handler fails here, because the getters use the row's default version,
        ''' and a deleted row has no current version.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.isvInvoiceRowDeletedEvent) Is Nothing) Then
                RaiseEvent isvInvoiceRowDeleted(Me, New isvInvoiceRowChangeEvent(CType(e.Row, isvInvoiceRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Raised before the deletion takes effect, while the row's current values can still be
        ''' read through the typed properties.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.isvInvoiceRowDeletingEvent) Is Nothing) Then
                RaiseEvent isvInvoiceRowDeleting(Me, New isvInvoiceRowChangeEvent(CType(e.Row, isvInvoiceRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Rows.Remove takes the row out of the collection at once, unlike DataRow.Delete, which
        ''' only marks it. The row is therefore not left in the table as a pending deletion for a
        ''' later AcceptChanges or update to act on.
        ''' </summary>
        Public Sub RemoveisvInvoiceRow(ByVal row As isvInvoiceRow)
            Me.Rows.Remove(row)
        End Sub

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class isvInvoiceRow
        Inherits System.Data.DataRow

        ''' <summary>
        ''' Friend restricts construction to this assembly; rows are meant to come from the table's
        ''' NewRowFromBuilder, which passes the builder that ties the row to its table.
        ''' </summary>
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Stores the owning table with its typed column properties. Every getter and setter
            ' below dereferences this field, so it must be set here before any property can be
            ' used.
            Me.tableisvInvoice = CType(Me.Table, isvInvoiceDataTable)
        End Sub

        Public Property Vevo() As String
            Get
                ' Each getter reads the current value of the column object held by the stored
                ' table and casts it with VB's conversion from Object. A DBNull cell makes that
                ' cast throw InvalidCastException, which is rethrown as StrongTypingException with
                ' the original as the inner exception.
                Try
                    Return CType(Me(Me.tableisvInvoice.VevoColumn), String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                ' Writing through the row indexer applies the column's own type and constraint
                ' checks. It also raises the table's change events, which reach the typed
                ' isvInvoiceRowChanging and isvInvoiceRowChanged events through the overrides
                ' above.
                Me(Me.tableisvInvoice.VevoColumn) = Value
            End Set
        End Property

        Public Property Valuta() As Integer
            Get
                ' Valuta has no try block, so a DBNull cell reaches the caller as the raw
                ' InvalidCastException rather than a StrongTypingException. A handler that catches
                ' only StrongTypingException will miss it.
                Return CType(Me(Me.tableisvInvoice.ValutaColumn), Integer)
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableisvInvoice.ValutaColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' The catch translates every InvalidCastException from the cast, whatever its cause. A
        ''' stored value that simply cannot become an Integer is therefore also reported with the
        ''' DBNull message.
        ''' </summary>
        Public Property Iroda() As Integer
            Get
                Try
                    Return CType(Me(Me.tableisvInvoice.IrodaColumn), Integer)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                ' An Integer setter cannot store DBNull. To empty this cell, assign DBNull.Value
                ' through the row indexer with the table's IrodaColumn.
                Me(Me.tableisvInvoice.IrodaColumn) = Value
            End Set
        End Property

        Public Property user_UniId() As Integer
            Get
                ' Like Valuta, this is read without the try block, so DBNull reaches the caller as
                ' InvalidCastException.
                Return CType(Me(Me.tableisvInvoice.user_UniIdColumn), Integer)
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableisvInvoice.user_UniIdColumn) = Value
            End Set
        End Property

        Public Property user_TechId() As Integer
            Get
                Try
                    ' Same read path as Iroda. Before reading a column that may be empty, check it
                    ' with IsNull and the table's user_TechIdColumn to avoid the exception
                    ' entirely.
                    Return CType(Me(Me.tableisvInvoice.user_TechIdColumn), Integer)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableisvInvoice.user_TechIdColumn) = Value
            End Set
        End Property

        Public Property user_SysActive() As Boolean
            Get
                Try
                    ' A DBNull flag is never read as False; it throws instead. Code that tests
                    ' this flag must handle the empty case first, for example with
                    ' IsNull(user_SysActiveColumn).
                    Return CType(Me(Me.tableisvInvoice.user_SysActiveColumn), Boolean)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Boolean)
                Me(Me.tableisvInvoice.user_SysActiveColumn) = Value
            End Set
        End Property

        Public Property user_office_TechId() As Integer
            Get
                Try
                    ' This column and office_TechId further down are independent cells of the same
                    ' row; writing one never updates the other.
                    Return CType(Me(Me.tableisvInvoice.user_office_TechIdColumn), Integer)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableisvInvoice.user_office_TechIdColumn) = Value
            End Set
        End Property

        Public Property user_changeoffice_TechId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableisvInvoice.user_changeoffice_TechIdColumn), Integer)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableisvInvoice.user_changeoffice_TechIdColumn) = Value
            End Set
        End Property

        Public Property user_ChangeDateTo() As Date
            Get
                Try
                    ' Date is a value type, so no empty date can be returned. A DBNull cell throws
                    ' StrongTypingException rather than yielding Date.MinValue or any other
                    ' default.
                    Return CType(Me(Me.tableisvInvoice.user_ChangeDateToColumn), Date)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Date)
                Me(Me.tableisvInvoice.user_ChangeDateToColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' The setters of user_ChangeDateFrom and user_ChangeDateTo are separate, with no check
        ''' that From comes before To; the row accepts any pair of dates.
        ''' </summary>
        Public Property user_ChangeDateFrom() As Date
            Get
                Try
                    Return CType(Me(Me.tableisvInvoice.user_ChangeDateFromColumn), Date)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Date)
                Me(Me.tableisvInvoice.user_ChangeDateFromColumn) = Value
            End Set
        End Property

        Public Property user_Login() As Byte()
            Get
                Try
                    ' The cast to Byte() only succeeds when the cell already holds a byte array.
                    ' Any other stored object, DBNull included, ends in StrongTypingException.
                    Return CType(Me(Me.tableisvInvoice.user_LoginColumn), Byte())
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Byte())
                Me(Me.tableisvInvoice.user_LoginColumn) = Value
            End Set
        End Property

        Public Property user_Password() As Byte()
            Get
                Try
                    ' Same byte-array handling as user_Login; there is no conversion to or from
                    ' text here.
                    Return CType(Me(Me.tableisvInvoice.user_PasswordColumn), Byte())
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Byte())
                Me(Me.tableisvInvoice.user_PasswordColumn) = Value
            End Set
        End Property

        Public Property user_Name() As String
            Get
                Try
                    ' For String columns a zero-length string and DBNull differ: the first is
                    ' returned as is, the second throws. Callers that treat both as "no value"
                    ' must check IsNull before reading.
                    Return CType(Me(Me.tableisvInvoice.user_NameColumn), String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableisvInvoice.user_NameColumn) = Value
            End Set
        End Property

        Public Property user_Nick() As String
            Get
                Try
                    Return CType(Me(Me.tableisvInvoice.user_NickColumn), String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableisvInvoice.user_NickColumn) = Value
            End Set
        End Property

        Public Property user_Active() As Boolean
            Get
                Try
                    ' Separate column from user_SysActive, and the row keeps no relation between
                    ' the two flags; each is read and written on its own.
                    Return CType(Me(Me.tableisvInvoice.user_ActiveColumn), Boolean)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Boolean)
                Me(Me.tableisvInvoice.user_ActiveColumn) = Value
            End Set
        End Property

        Public Property user_Code() As String
            Get
                Try
                    Return CType(Me(Me.tableisvInvoice.user_CodeColumn), String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableisvInvoice.user_CodeColumn) = Value
            End Set
        End Property

        Public Property user_Activity() As String
            Get
                Try
                    Return CType(Me(Me.tableisvInvoice.user_ActivityColumn), String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableisvInvoice.user_ActivityColumn) = Value
            End Set
        End Property

        Public Property user_DateOfBirth() As Date
            Get
                Try
                    ' As with the other Date properties, the getter returns the stored value
                    ' exactly as held in the cell, with no time-of-day trimming or time zone
                    ' handling here.
                    Return CType(Me(Me.tableisvInvoice.user_DateOfBirthColumn), Date)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Date)
                Me(Me.tableisvInvoice.user_DateOfBirthColumn) = Value
            End Set
        End Property

        Public Property user_BirthPlace() As String
            Get
                Try
                    Return CType(Me(Me.tableisvInvoice.user_BirthPlaceColumn), String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableisvInvoice.user_BirthPlaceColumn) = Value
            End Set
        End Property

        Public Property user_MotherName() As String
            Get
                Try
                    Return CType(Me(Me.tableisvInvoice.user_MotherNameColumn), String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableisvInvoice.user_MotherNameColumn) = Value
            End Set
        End Property

        Public Property user_MaidenName() As String
            Get
                Try
                    Return CType(Me(Me.tableisvInvoice.user_MaidenNameColumn), String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableisvInvoice.user_MaidenNameColumn) = Value
            End Set
        End Property

        Public Property user_IDCardNumber() As String
            Get
                Try
                    Return CType(Me(Me.tableisvInvoice.user_IDCardNumberColumn), String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableisvInvoice.user_IDCardNumberColumn) = Value
            End Set
        End Property

        Public Property user_TAJNumber() As String
            Get
                Try
                    Return CType(Me(Me.tableisvInvoice.user_TAJNumberColumn), String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableisvInvoice.user_TAJNumberColumn) = Value
            End Set
        End Property

        Public Property user_TaxNumber() As String
            Get
                Try
                    Return CType(Me(Me.tableisvInvoice.user_TaxNumberColumn), String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableisvInvoice.user_TaxNumberColumn) = Value
            End Set
        End Property

        Public Property user_PensionOrg() As String
            Get
                Try
                    Return CType(Me(Me.tableisvInvoice.user_PensionOrgColumn), String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableisvInvoice.user_PensionOrgColumn) = Value
            End Set
        End Property

        Public Property user_PensionNumber() As String
            Get
                Try
                    Return CType(Me(Me.tableisvInvoice.user_PensionNumberColumn), String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableisvInvoice.user_PensionNumberColumn) = Value
            End Set
        End Property

        Public Property user_DateOfJoin() As Date
            Get
                Try
                    ' user_DateOfJoin and user_DateOfLeave are set independently, and nothing in
                    ' the row compares them.
                    Return CType(Me(Me.tableisvInvoice.user_DateOfJoinColumn), Date)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Date)
                Me(Me.tableisvInvoice.user_DateOfJoinColumn) = Value
            End Set
        End Property

        Public Property user_DateOfLeave() As Date
            Get
                Try
                    Return CType(Me(Me.tableisvInvoice.user_DateOfLeaveColumn), Date)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Date)
                Me(Me.tableisvInvoice.user_DateOfLeaveColumn) = Value
            End Set
        End Property

        Public Property user_Holidays() As Byte
            Get
                Try
                    ' The conversion from Object to Byte accepts other numeric values within 0 to
                    ' 255. For example, a boxed Integer 30 becomes 30, while 300 raises an
                    ' OverflowException, which the catch does not translate.
                    Return CType(Me(Me.tableisvInvoice.user_HolidaysColumn), Byte)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Byte)
                ' Value is a Byte, so the property itself can only pass 0 to 255. Whether the
                ' column accepts it depends on the column's DataType.
                Me(Me.tableisvInvoice.user_HolidaysColumn) = Value
            End Set
        End Property

        Public Property user_Locale() As String
            Get
                Try
                    Return CType(Me(Me.tableisvInvoice.user_LocaleColumn), String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableisvInvoice.user_LocaleColumn) = Value
            End Set
        End Property

        Public Property user_Organizer() As Boolean
            Get
                Try
                    ' Same Boolean rule as user_SysActive: an empty cell throws rather than
                    ' reading as False.
                    Return CType(Me(Me.tableisvInvoice.user_OrganizerColumn), Boolean)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Boolean)
                Me(Me.tableisvInvoice.user_OrganizerColumn) = Value
            End Set
        End Property

        Public Property user_Division() As String
            Get
                Try
                    Return CType(Me(Me.tableisvInvoice.user_DivisionColumn), String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableisvInvoice.user_DivisionColumn) = Value
            End Set
        End Property

        Public Property office_UniId() As Integer
            Get
                ' Another getter without the try block, so a DBNull office_UniId surfaces as
                ' InvalidCastException; the office_ properties after it translate DBNull as usual.
                Return CType(Me(Me.tableisvInvoice.office_UniIdColumn), Integer)
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableisvInvoice.office_UniIdColumn) = Value
            End Set
        End Property

        Public Property office_TechId() As Integer
            Get
                Try
                    ' Reads the office's own TechId column, distinct from user_office_TechId and
                    ' user_changeoffice_TechId earlier in the row.
                    Return CType(Me(Me.tableisvInvoice.office_TechIdColumn), Integer)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableisvInvoice.office_TechIdColumn) = Value
            End Set
        End Property

        Public Property office_SysActive() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableisvInvoice.office_SysActiveColumn), Boolean)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Boolean)
                Me(Me.tableisvInvoice.office_SysActiveColumn) = Value
            End Set
        End Property

        Public Property office_center_TechId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableisvInvoice.office_center_TechIdColumn), Integer)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableisvInvoice.office_center_TechIdColumn) = Value
            End Set
        End Property

        Public Property office_Name() As String
            Get
                Try
                    ' The office_ String properties share user_Name's path: the stored table, the
                    ' column lookup, the String cast and the DBNull translation. So changing the
                    ' column set of the table means keeping these accessors in step.
                    Return CType(Me(Me.tableisvInvoice.office_NameColumn), String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableisvInvoice.office_NameColumn) = Value
            End Set
        End Property

        Public Property office_PostCode() As String
            Get
                Try
                    Return CType(Me(Me.tableisvInvoice.office_PostCodeColumn), String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                ' The setters apply no format check of their own. Any length limit comes only from
                ' the DataColumn; for example, a MaxLength set on it makes an overlong value throw
                ' on assignment.
                Me(Me.tableisvInvoice.office_PostCodeColumn) = Value
            End Set
        End Property

        Public Property office_City() As String
            Get
                Try
                    Return CType(Me(Me.tableisvInvoice.office_CityColumn), String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableisvInvoice.office_CityColumn) = Value
            End Set
        End Property

        Public Property office_Address() As String
            Get
                Try
                    Return CType(Me(Me.tableisvInvoice.office_AddressColumn), String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableisvInvoice.office_AddressColumn) = Value
            End Set
        End Property

        Public Property office_Telephone() As String
            Get
                Try
                    Return CType(Me(Me.tableisvInvoice.office_TelephoneColumn), String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableisvInvoice.office_TelephoneColumn) = Value
            End Set
        End Property

        Public Property office_Fax() As String
            Get
                Try
                    Return CType(Me(Me.tableisvInvoice.office_FaxColumn), String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableisvInvoice.office_FaxColumn) = Value
            End Set
        End Property

        Public Property office_Email() As String
            Get
                Try
                    Return CType(Me(Me.tableisvInvoice.office_EmailColumn), String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableisvInvoice.office_EmailColumn) = Value
            End Set
        End Property

        Public Property office_Contact() As String
            Get
                Try
                    Return CType(Me(Me.tableisvInvoice.office_ContactColumn), String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableisvInvoice.office_ContactColumn) = Value
            End Set
        End Property

        Public Property office_NUCode() As String
            Get
                Try
                    Return CType(Me(Me.tableisvInvoice.office_NUCodeColumn), String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableisvInvoice.office_NUCodeColumn) = Value
            End Set
        End Property

        Public Property office_IATA() As String
            Get
                Try
                    ' Read like the other office_ text columns; the value is returned unchanged,
                    ' without trimming or case conversion.
                    Return CType(Me(Me.tableisvInvoice.office_IATAColumn), String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableisvInvoice.office_IATAColumn) = Value
            End Set
        End Property

        Public Property office_Active() As Boolean
            Get
                Try
                    ' Last typed accessor of the row. As with the other Boolean columns, test
                    ' IsNull(office_ActiveColumn) first when the cell may be empty, since reading
                    ' DBNull throws StrongTypingException.
                    Return CType(Me(Me.tableisvInvoice.office_ActiveColumn), Boolean)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Boolean)
                Me(Me.tableisvInvoice.office_ActiveColumn) = Value
            End Set
        End Property

    End Class

End Class
