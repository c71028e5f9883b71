' Gives typed access to one reservation table of the PrintViewDS DataSet. A DataTable subclass
' creates, removes and reports changes for its own row type, and a DataRow subclass exposes each
' office and user column as a typed property. NewRowFromBuilder makes every row the table creates
' an isvReservationRow, so the event overrides and the row constructor can cast without checks.
' Each row caches its owning table once, at construction, and reads the column objects from that
' table on every get and set. Most getters convert the stored Object with CType and turn a failed
' cast, which is what a DBNull cell produces, into a StrongTypingException; every setter writes
' the value straight into the cell.
Option Strict Off
Option Explicit On

Partial Public Class PrintViewDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class isvReservationDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Typed counterparts of the base RowChanged, RowDeleting, RowDeleted and RowChanging
        ''' events. Each is raised from the matching override below, after the base method has fired
        ''' its untyped event, so handlers here get the row already cast to isvReservationRow and
        ''' never need to cast it themselves.
        ''' </summary>
        Public Event isvReservationRowChanged As isvReservationRowChangeEventHandler
        
        ''' <summary>
        ''' Raised before the deletion takes effect, while the row still holds its current values,
        ''' so handlers can still read them through the typed properties.
        ''' </summary>
        Public Event isvReservationRowDeleting As isvReservationRowChangeEventHandler
        
        ''' <summary>
        ''' Raised after the deletion. For a row that was already in the table, reading a column
        ''' through the typed properties then raises DeletedRowInaccessibleException. The getters'
        ''' catch blocks let that exception pass because it is not an InvalidCastException.
        ''' </summary>
        Public Event isvReservationRowDeleted As isvReservationRowChangeEventHandler
        
        ''' <summary>
        ''' Raised before a proposed change is committed. An exception thrown by a handler here
        ''' propagates back to the code that made the change.
        ''' </summary>
        Public Event isvReservationRowChanging As isvReservationRowChangeEventHandler
        
        ''' <summary>
        ''' Creates a detached row whose columns hold their default values. The row belongs to the
        ''' table's Rows collection only after it is passed to Rows.Add, so none of the row events
        ''' above fire for it until then.
        ''' </summary>
        Public Function NewisvReservationRow() As isvReservationRow
            Return CType(Me.NewRow,isvReservationRow)
        End Function
        
        ''' <summary>
        ''' The base DataTable calls this whenever it needs a new row object, NewRow included.
        ''' Returning the typed row here is what makes every row in this table an isvReservationRow,
        ''' which is why the casts in the event overrides and in the row constructor cannot fail.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New isvReservationRow(builder)
        End Function
        
        ''' <summary>
        ''' Must name the same type that NewRowFromBuilder returns, because the base class relies on
        ''' it when it builds typed arrays of this table's rows.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(isvReservationRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base call comes first, so subscribers to the untyped RowChanged event run before
            ' subscribers to the typed one. e.Action records which operation caused the event,
            ' such as Add, Change or Commit, and is passed on unchanged.
            MyBase.OnRowChanged(e)
            RaiseEvent isvReservationRowChanged(Me, New isvReservationRowChangeEvent(CType(e.Row,isvReservationRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Same pattern as OnRowChanged. Dropping the base call would silence the untyped event
            ' for every listener that subscribes through DataTable rather than through the typed
            ' event.
            MyBase.OnRowChanging(e)
            RaiseEvent isvReservationRowChanging(Me, New isvReservationRowChangeEvent(CType(e.Row,isvReservationRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Same ordering: the base RowDeleted event fires first, then the typed one, with the
            ' same row and action.
            MyBase.OnRowDeleted(e)
            RaiseEvent isvReservationRowDeleted(Me, New isvReservationRowChangeEvent(CType(e.Row,isvReservationRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Same ordering for the event raised before deletion. Both events report the same row
            ' object and action.
            MyBase.OnRowDeleting(e)
            RaiseEvent isvReservationRowDeleting(Me, New isvReservationRowChangeEvent(CType(e.Row,isvReservationRow), e.Action))
        End Sub
        
        Public Sub RemoveisvReservationRow(ByVal row As isvReservationRow)
            ' Takes the row out of the collection outright instead of only marking it Deleted, so
            ' no pending delete is left for a later update to send.
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    <System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class isvReservationRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Friend, so code outside the assembly cannot build rows directly and must go through the
        ''' table. The builder ties the row to its table before the cast below reads Me.Table.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Every property reads tableisvReservation, so this assignment must run before any of
            ' them. Caching the table here spares each property a cast of Me.Table on every get
            ' and set.
            Me.tableisvReservation = CType(Me.Table,isvReservationDataTable)
        End Sub
        
        ''' <summary>
        ''' This getter has no Try block, unlike the others. A DBNull here surfaces as a plain
        ''' InvalidCastException from CType, not a StrongTypingException, so a caller that catches
        ''' only StrongTypingException will not catch it.
        ''' </summary>
        Public Property office_UniId() As Integer
            Get
                Return CType(Me(Me.tableisvReservation.office_UniIdColumn),Integer)
            End Get
            Set
                Me(Me.tableisvReservation.office_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Pattern shared by every property from here on. The getter casts the cell's current
        ''' value, and if the cell holds DBNull, CType to Integer throws an InvalidCastException
        ''' that is rewrapped with the original as the inner exception. A cell holding 7 returns 7;
        ''' an empty cell throws rather than returning 0, so callers must test for DBNull before
        ''' reading.
        ''' </summary>
        Public Property office_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvReservation.office_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    ' The message names DBNull, but every InvalidCastException raised by the cast
                    ' is rewrapped the same way, including one from a non-null value that CType
                    ' cannot convert.
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' The setter stores the value through the row indexer. For a row already in the
                ' table, this raises RowChanging and RowChanged, and so the typed events, at once,
                ' or at EndEdit if the row is between BeginEdit and EndEdit.
                Me(Me.tableisvReservation.office_TechIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean getters follow the same rule. DBNull throws rather than reading as False, so an
        ''' unset flag can be told apart from a False one only by testing for DBNull first.
        ''' </summary>
        Public Property office_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvReservation.office_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservation.office_SysActiveColumn) = value
            End Set
        End Property
        
        Public Property office_center_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvReservation.office_center_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservation.office_center_TechIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' For String columns, CType on DBNull also throws InvalidCastException instead of yielding
        ''' Nothing or an empty string. An unfilled name is therefore reported as a
        ''' StrongTypingException, while an empty string stored in the cell reads back as an empty
        ''' string.
        ''' </summary>
        Public Property office_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservation.office_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservation.office_NameColumn) = value
            End Set
        End Property
        
        Public Property office_PostCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservation.office_PostCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservation.office_PostCodeColumn) = value
            End Set
        End Property
        
        Public Property office_City() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservation.office_CityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservation.office_CityColumn) = value
            End Set
        End Property
        
        Public Property office_Address() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservation.office_AddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservation.office_AddressColumn) = value
            End Set
        End Property
        
        Public Property office_Telephone() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservation.office_TelephoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservation.office_TelephoneColumn) = value
            End Set
        End Property
        
        Public Property office_Fax() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservation.office_FaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservation.office_FaxColumn) = value
            End Set
        End Property
        
        Public Property office_Email() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservation.office_EmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservation.office_EmailColumn) = value
            End Set
        End Property
        
        Public Property office_Contact() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservation.office_ContactColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservation.office_ContactColumn) = value
            End Set
        End Property
        
        Public Property office_NUCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservation.office_NUCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservation.office_NUCodeColumn) = value
            End Set
        End Property
        
        Public Property office_IATA() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservation.office_IATAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservation.office_IATAColumn) = value
            End Set
        End Property
        
        Public Property office_Active() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvReservation.office_ActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservation.office_ActiveColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Plain Integer cell read like office_TechId. Nothing here resolves it against another
        ''' table or checks that the value refers to an existing row.
        ''' </summary>
        Public Property office_QUALARA_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvReservation.office_QUALARA_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservation.office_QUALARA_UniIdColumn) = value
            End Set
        End Property
        
        Public Property office_trag_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvReservation.office_trag_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservation.office_trag_UniIdColumn) = value
            End Set
        End Property
        
        Public Property office_PCC() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservation.office_PCCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservation.office_PCCColumn) = value
            End Set
        End Property
        
        Public Property office_FilterFlightTickets() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvReservation.office_FilterFlightTicketsColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservation.office_FilterFlightTicketsColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A cell holding 15 returns 15. Neither getter nor setter checks the range, so a value
        ''' outside 0 to 100 passes through unchanged unless a constraint on the column itself
        ''' rejects it.
        ''' </summary>
        Public Property office_DefaultDiscountPercent() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvReservation.office_DefaultDiscountPercentColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservation.office_DefaultDiscountPercentColumn) = value
            End Set
        End Property
        
        Public Property office_DiscountModifiable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvReservation.office_DiscountModifiableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservation.office_DiscountModifiableColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each Smtp property is read cell by cell. Nothing here checks that host, port, login,
        ''' password, subject and recipient are filled together, so each one must be tested for
        ''' DBNull on its own.
        ''' </summary>
        Public Property office_SmtpHost() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservation.office_SmtpHostColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservation.office_SmtpHostColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A cell holding 25 returns 25. No range check is applied, so any Integer stored in the
        ''' cell comes back unchanged.
        ''' </summary>
        Public Property office_SmtpPort() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvReservation.office_SmtpPortColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservation.office_SmtpPortColumn) = value
            End Set
        End Property
        
        Public Property office_SmtpLogin() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservation.office_SmtpLoginColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservation.office_SmtpLoginColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Read and written like the other String columns: the getter returns the cell's content as
        ''' stored, with no conversion beyond the cast to String.
        ''' </summary>
        Public Property office_SmtpPassword() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservation.office_SmtpPasswordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservation.office_SmtpPasswordColumn) = value
            End Set
        End Property
        
        Public Property office_SmtpSubject() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservation.office_SmtpSubjectColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservation.office_SmtpSubjectColumn) = value
            End Set
        End Property
        
        Public Property office_SmtpTo() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservation.office_SmtpToColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservation.office_SmtpToColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Printer name and tray are separate String cells, so either one can be DBNull while the
        ''' other is set.
        ''' </summary>
        Public Property office_DefaultPrinterName() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservation.office_DefaultPrinterNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservation.office_DefaultPrinterNameColumn) = value
            End Set
        End Property
        
        Public Property office_DefaultPrinterTray() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservation.office_DefaultPrinterTrayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservation.office_DefaultPrinterTrayColumn) = value
            End Set
        End Property
        
        Public Property office_BookkeepingCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservation.office_BookkeepingCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservation.office_BookkeepingCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Like the other Boolean flags, this reads as True or False only when the cell holds a
        ''' value; DBNull raises StrongTypingException.
        ''' </summary>
        Public Property office_CanInsuranceFromReservation() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvReservation.office_CanInsuranceFromReservationColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservation.office_CanInsuranceFromReservationColumn) = value
            End Set
        End Property
        
        Public Property office_CanCancellationInsurance() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvReservation.office_CanCancellationInsuranceColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservation.office_CanCancellationInsuranceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each code column is independent of the others in the row. Reading one that is DBNull
        ''' throws even when neighbouring code columns are filled.
        ''' </summary>
        Public Property office_AtlasCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservation.office_AtlasCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservation.office_AtlasCodeColumn) = value
            End Set
        End Property
        
        Public Property office_NorrivikCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservation.office_NorrivikCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservation.office_NorrivikCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The user columns sit in the same row as the office columns, so one row carries both sets
        ''' side by side. Unlike office_UniId, this key-like column goes through the Try wrapper, so
        ''' a DBNull here reports StrongTypingException.
        ''' </summary>
        Public Property user_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvReservation.user_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservation.user_UniIdColumn) = value
            End Set
        End Property
        
        Public Property user_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvReservation.user_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservation.user_TechIdColumn) = value
            End Set
        End Property
        
        Public Property user_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvReservation.user_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservation.user_SysActiveColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stored as its own cell. Nothing here compares it with office_TechId of the same row, so
        ''' the two values can differ without any error.
        ''' </summary>
        Public Property user_office_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvReservation.user_office_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservation.user_office_TechIdColumn) = value
            End Set
        End Property
        
        Public Property user_changeoffice_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvReservation.user_changeoffice_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservation.user_changeoffice_TechIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date getters throw for DBNull rather than returning Date.MinValue, so an unset date can
        ''' never be mistaken for the earliest possible date.
        ''' </summary>
        Public Property user_ChangeDateTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvReservation.user_ChangeDateToColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservation.user_ChangeDateToColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Read independently of user_ChangeDateTo. Nothing here checks that the From value does
        ''' not come after the To value.
        ''' </summary>
        Public Property user_ChangeDateFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvReservation.user_ChangeDateFromColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservation.user_ChangeDateFromColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Byte array columns use the same cast. A DBNull cell throws, while a zero-length array is
        ''' a valid non-null result, distinct from DBNull.
        ''' </summary>
        Public Property user_Login() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableisvReservation.user_LoginColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservation.user_LoginColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same handling as user_Login: the getter casts the cell to Byte() and performs no
        ''' conversion or comparison of its own.
        ''' </summary>
        Public Property user_Password() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableisvReservation.user_PasswordColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservation.user_PasswordColumn) = value
            End Set
        End Property
        
        Public Property user_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservation.user_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservation.user_NameColumn) = value
            End Set
        End Property
        
        Public Property user_Nick() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvReservation.user_NickColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservation.user_NickColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The last column property. user_Active, office_Active and the two SysActive flags are
        ''' separate cells, and no getter here combines them, so callers must decide how they
        ''' relate.
        ''' </summary>
        Public Property user_Active() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvReservation.user_ActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvReservation.user_ActiveColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
