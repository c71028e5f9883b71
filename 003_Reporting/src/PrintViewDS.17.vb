' Defines the schema and strongly typed row access for an office table nested in the PrintViewDS
' dataset. InitClass builds the columns and marks office_UniId as the auto-incrementing primary
' key. NewRowFromBuilder and GetRowType make the base DataTable create istOfficeRow objects, so
' the casts in NewistOfficeRow and in the event overrides hold. Each row-event override first runs
' the base DataTable event and then raises a matching typed event. The row class reads and writes
' each column through a cached table reference. Getters for nullable columns throw
' StrongTypingException on DBNull, so callers test the Is…Null helpers first.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.ComponentModel

Partial Public Class PrintViewDS
    Inherits DataSet
    
    Partial Public Class istOfficeDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' Builds the table's schema. Each column field is created with its .NET type, then added
        ''' to the base Columns collection, so later code can read it both through the field and by
        ''' name. The key constraint and the identity settings on office_UniId come last, after
        ''' every column exists. The row properties read these same column objects through the
        ''' table, so this must run before any row is created or read.
        ''' </summary>
        Private Sub InitClass()
            ' The third argument is Nothing, so the column holds stored values rather than an
            ' expression. MappingType.Element writes the column as a child element when the
            ' dataset is serialized to XML.
            Me.columnoffice_UniId = New DataColumn("office_UniId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_UniId)
            Me.columnoffice_TechId = New DataColumn("office_TechId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_TechId)
            ' Boolean columns allow DBNull by default, so a row may have no SysActive value at
            ' all; the typed getter then throws instead of returning False.
            Me.columnoffice_SysActive = New DataColumn("office_SysActive", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_SysActive)
            Me.columnoffice_center_TechId = New DataColumn("office_center_TechId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_center_TechId)
            Me.columnoffice_Name = New DataColumn("office_Name", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_Name)
            Me.columnoffice_PostCode = New DataColumn("office_PostCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_PostCode)
            Me.columnoffice_City = New DataColumn("office_City", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_City)
            Me.columnoffice_Address = New DataColumn("office_Address", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_Address)
            Me.columnoffice_Telephone = New DataColumn("office_Telephone", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_Telephone)
            Me.columnoffice_Fax = New DataColumn("office_Fax", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_Fax)
            Me.columnoffice_Email = New DataColumn("office_Email", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_Email)
            Me.columnoffice_Contact = New DataColumn("office_Contact", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_Contact)
            Me.columnoffice_NUCode = New DataColumn("office_NUCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_NUCode)
            Me.columnoffice_IATA = New DataColumn("office_IATA", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_IATA)
            ' Like SysActive, this flag can be DBNull. Read Isoffice_ActiveNull before
            ' office_Active to avoid the StrongTypingException.
            Me.columnoffice_Active = New DataColumn("office_Active", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_Active)
            Me.columnoffice_QUALARA_UniId = New DataColumn("office_QUALARA_UniId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_QUALARA_UniId)
            Me.columnoffice_trag_UniId = New DataColumn("office_trag_UniId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_trag_UniId)
            Me.columnoffice_PCC = New DataColumn("office_PCC", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_PCC)
            Me.columnoffice_FilterFlightTickets = New DataColumn("office_FilterFlightTickets", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_FilterFlightTickets)
            ' Stored as a plain Integer. Nothing here limits it to a percentage range, so values
            ' such as -5 or 250 are accepted as written.
            Me.columnoffice_DefaultDiscountPercent = New DataColumn("office_DefaultDiscountPercent", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_DefaultDiscountPercent)
            Me.columnoffice_DiscountModifiable = New DataColumn("office_DiscountModifiable", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_DiscountModifiable)
            Me.columnoffice_SmtpHost = New DataColumn("office_SmtpHost", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_SmtpHost)
            ' An Integer column with no range check, so any Int32 is stored, including 0 or
            ' negative numbers.
            Me.columnoffice_SmtpPort = New DataColumn("office_SmtpPort", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_SmtpPort)
            Me.columnoffice_SmtpLogin = New DataColumn("office_SmtpLogin", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_SmtpLogin)
            Me.columnoffice_SmtpPassword = New DataColumn("office_SmtpPassword", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_SmtpPassword)
            Me.columnoffice_SmtpSubject = New DataColumn("office_SmtpSubject", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_SmtpSubject)
            Me.columnoffice_SmtpTo = New DataColumn("office_SmtpTo", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_SmtpTo)
            Me.columnoffice_DefaultPrinterName = New DataColumn("office_DefaultPrinterName", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_DefaultPrinterName)
            Me.columnoffice_DefaultPrinterTray = New DataColumn("office_DefaultPrinterTray", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_DefaultPrinterTray)
            ' The True argument makes this constraint the table's primary key, so Rows.Find works
            ' by office_UniId. Adding a second row with an existing office_UniId raises a
            ' ConstraintException.
            Me.Constraints.Add(New UniqueConstraint("PrintViewDSKey11", New DataColumn() {Me.columnoffice_UniId}, true))
            ' New rows get their key from the column's seed and step, so callers never supply
            ' office_UniId themselves.
            Me.columnoffice_UniId.AutoIncrement = true
            ' A null key is refused, which is why the office_UniId getter has no DBNull guard,
            ' unlike the other properties.
            Me.columnoffice_UniId.AllowDBNull = false
            ' Marks the key as read-only, so after creation its value is meant to come only from
            ' auto-increment or loaded data, not from later edits.
            Me.columnoffice_UniId.ReadOnly = true
            ' States the same uniqueness rule as the primary-key constraint above, at the column
            ' level.
            Me.columnoffice_UniId.Unique = true
        End Sub
        
        ''' <summary>
        ''' The base NewRow calls NewRowFromBuilder below, so the cast to istOfficeRow always
        ''' succeeds. The row starts detached with its auto-increment key already assigned. It joins
        ''' the table only when added to Rows.
        ''' </summary>
        Public Function NewistOfficeRow() As istOfficeRow
            Return CType(Me.NewRow,istOfficeRow)
        End Function
        
        ''' <summary>
        ''' The DataTable calls this whenever it creates a row, including during loads and merges.
        ''' Every row in this table is therefore an istOfficeRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New istOfficeRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base DataTable which row class to use when it builds typed row arrays. It must
        ''' stay in step with NewRowFromBuilder.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(istOfficeRow)
        End Function
        
        ''' <summary>
        ''' The base call comes first, so handlers of the untyped RowChanged event run before
        ''' handlers of istOfficeRowChanged. The cast relies on NewRowFromBuilder, and e.Action
        ''' (Add, Change, Commit and so on) passes through unchanged.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent istOfficeRowChanged(Me, New istOfficeRowChangeEvent(CType(e.Row,istOfficeRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised before the change is committed. An exception thrown by a handler of either the
        ''' base or the typed event stops the change, which makes this the place for row validation.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent istOfficeRowChanging(Me, New istOfficeRowChangeEvent(CType(e.Row,istOfficeRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Fires after a row has been marked Deleted. Reading its current values at this point
        ''' fails, so handlers should use the Original version if they need data.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent istOfficeRowDeleted(Me, New istOfficeRowChangeEvent(CType(e.Row,istOfficeRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Fires before deletion, while the row's values can still be read. The typed event follows
        ''' the base RowDeleting event.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent istOfficeRowDeleting(Me, New istOfficeRowChangeEvent(CType(e.Row,istOfficeRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection entirely instead of marking it Deleted.
        ''' No pending delete is left for a later data-adapter update, unlike calling Delete on the
        ''' row.
        ''' </summary>
        Public Sub RemoveistOfficeRow(ByVal row As istOfficeRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class istOfficeRow
        Inherits DataRow
        
        ''' <summary>
        ''' Set once in the constructor and used by every property to find its column, so the table
        ''' cast happens only once per row rather than on each access.
        ''' </summary>
        Private tableistOffice As istOfficeDataTable
        
        ''' <summary>
        ''' Friend so that rows can only be made through the table's builder path in
        ''' NewRowFromBuilder. That path guarantees Me.Table is an istOfficeRowDataTable-compatible
        ''' istOfficeDataTable when the cast below runs.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableistOffice = CType(Me.Table,istOfficeDataTable)
        End Sub
        
        ''' <summary>
        ''' No Try/Catch here, because InitClass forbids DBNull and auto-increments this column, so
        ''' the cast to Integer always has a value to convert.
        ''' </summary>
        Public Property office_UniId() As Integer
            Get
                Return CType(Me(Me.tableistOffice.office_UniIdColumn),Integer)
            End Get
            Set
                Me(Me.tableistOffice.office_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads the boxed column value and converts it to Integer. When the cell holds DBNull, the
        ''' conversion throws InvalidCastException, which is rethrown as StrongTypingException with
        ''' the original exception kept as the inner one. Callers who cannot rule out nulls should
        ''' call Isoffice_TechIdNull first.
        ''' </summary>
        Public Property office_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistOffice.office_TechIdColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing through the indexer raises the RowChanging and RowChanged overrides of
                ' the table. An Integer cannot hold null, so clearing this field goes through
                ' Setoffice_TechIdNull instead.
                Me(Me.tableistOffice.office_TechIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A missing value is not read as False. A DBNull cell fails the Boolean conversion and
        ''' surfaces as StrongTypingException.
        ''' </summary>
        Public Property office_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistOffice.office_SysActiveColumn),Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistOffice.office_SysActiveColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same guarded read as office_TechId. Isoffice_center_TechIdNull is the matching check
        ''' before reading.
        ''' </summary>
        Public Property office_center_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistOffice.office_center_TechIdColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistOffice.office_center_TechIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' For string columns a DBNull cell also fails the conversion, so the getter throws rather
        ''' than returning Nothing or an empty string. An empty string that was stored, however,
        ''' reads back normally.
        ''' </summary>
        Public Property office_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableistOffice.office_NameColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistOffice.office_NameColumn) = value
            End Set
        End Property
        
        Public Property office_PostCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableistOffice.office_PostCodeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistOffice.office_PostCodeColumn) = value
            End Set
        End Property
        
        Public Property office_City() As String
            Get
                Try 
                    Return CType(Me(Me.tableistOffice.office_CityColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistOffice.office_CityColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same DBNull-to-StrongTypingException pattern as office_Name. Test Isoffice_AddressNull
        ''' before reading rows that may lack an address.
        ''' </summary>
        Public Property office_Address() As String
            Get
                Try 
                    Return CType(Me(Me.tableistOffice.office_AddressColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistOffice.office_AddressColumn) = value
            End Set
        End Property
        
        Public Property office_Telephone() As String
            Get
                Try 
                    Return CType(Me(Me.tableistOffice.office_TelephoneColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistOffice.office_TelephoneColumn) = value
            End Set
        End Property
        
        Public Property office_Fax() As String
            Get
                Try 
                    Return CType(Me(Me.tableistOffice.office_FaxColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistOffice.office_FaxColumn) = value
            End Set
        End Property
        
        Public Property office_Email() As String
            Get
                Try 
                    Return CType(Me(Me.tableistOffice.office_EmailColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistOffice.office_EmailColumn) = value
            End Set
        End Property
        
        Public Property office_Contact() As String
            Get
                Try 
                    Return CType(Me(Me.tableistOffice.office_ContactColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistOffice.office_ContactColumn) = value
            End Set
        End Property
        
        Public Property office_NUCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableistOffice.office_NUCodeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistOffice.office_NUCodeColumn) = value
            End Set
        End Property
        
        Public Property office_IATA() As String
            Get
                Try 
                    Return CType(Me(Me.tableistOffice.office_IATAColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistOffice.office_IATAColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The getter throws on DBNull, as with office_SysActive, so a row that was never given an
        ''' Active value cannot be read as inactive without first checking Isoffice_ActiveNull.
        ''' </summary>
        Public Property office_Active() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistOffice.office_ActiveColumn),Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistOffice.office_ActiveColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded Integer read. Isoffice_QUALARA_UniIdNull reports whether the cell is empty.
        ''' </summary>
        Public Property office_QUALARA_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistOffice.office_QUALARA_UniIdColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistOffice.office_QUALARA_UniIdColumn) = value
            End Set
        End Property
        
        Public Property office_trag_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistOffice.office_trag_UniIdColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistOffice.office_trag_UniIdColumn) = value
            End Set
        End Property
        
        Public Property office_PCC() As String
            Get
                Try 
                    Return CType(Me(Me.tableistOffice.office_PCCColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistOffice.office_PCCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A flag that follows the same guarded Boolean read. A DBNull cell throws
        ''' StrongTypingException rather than reading as False.
        ''' </summary>
        Public Property office_FilterFlightTickets() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistOffice.office_FilterFlightTicketsColumn),Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistOffice.office_FilterFlightTicketsColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns the stored Integer as is. No clamping or percentage conversion happens, so a
        ''' stored 15 reads back as 15.
        ''' </summary>
        Public Property office_DefaultDiscountPercent() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistOffice.office_DefaultDiscountPercentColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistOffice.office_DefaultDiscountPercentColumn) = value
            End Set
        End Property
        
        Public Property office_DiscountModifiable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableistOffice.office_DiscountModifiableColumn),Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistOffice.office_DiscountModifiableColumn) = value
            End Set
        End Property
        
        Public Property office_SmtpHost() As String
            Get
                Try 
                    Return CType(Me(Me.tableistOffice.office_SmtpHostColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistOffice.office_SmtpHostColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Converts the stored value to Integer with no range or default applied. An empty cell
        ''' throws StrongTypingException rather than yielding 0.
        ''' </summary>
        Public Property office_SmtpPort() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistOffice.office_SmtpPortColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistOffice.office_SmtpPortColumn) = value
            End Set
        End Property
        
        Public Property office_SmtpLogin() As String
            Get
                Try 
                    Return CType(Me(Me.tableistOffice.office_SmtpLoginColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistOffice.office_SmtpLoginColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Follows the same read and write pattern as the other string columns. The value is kept
        ''' in the row as an ordinary string.
        ''' </summary>
        Public Property office_SmtpPassword() As String
            Get
                Try 
                    Return CType(Me(Me.tableistOffice.office_SmtpPasswordColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistOffice.office_SmtpPasswordColumn) = value
            End Set
        End Property
        
        Public Property office_SmtpSubject() As String
            Get
                Try 
                    Return CType(Me(Me.tableistOffice.office_SmtpSubjectColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistOffice.office_SmtpSubjectColumn) = value
            End Set
        End Property
        
        Public Property office_SmtpTo() As String
            Get
                Try 
                    Return CType(Me(Me.tableistOffice.office_SmtpToColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistOffice.office_SmtpToColumn) = value
            End Set
        End Property
        
        Public Property office_DefaultPrinterName() As String
            Get
                Try 
                    Return CType(Me(Me.tableistOffice.office_DefaultPrinterNameColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistOffice.office_DefaultPrinterNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The last typed property, with the same pattern: a DBNull cell throws
        ''' StrongTypingException, and a stored string is returned unchanged.
        ''' </summary>
        Public Property office_DefaultPrinterTray() As String
            Get
                Try 
                    Return CType(Me(Me.tableistOffice.office_DefaultPrinterTrayColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistOffice.office_DefaultPrinterTrayColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DataRow.IsNull is true only for DBNull in the cell. For example, a row whose
        ''' office_TechId was cleared with Setoffice_TechIdNull returns True here, and reading
        ''' office_TechId would throw.
        ''' </summary>
        Public Function Isoffice_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistOffice.office_TechIdColumn)
        End Function
        
        ''' <summary>
        ''' Convert.DBNull is DBNull.Value. Assigning it through the indexer stores an empty cell
        ''' and raises the same change events as a normal setter.
        ''' </summary>
        Public Sub Setoffice_TechIdNull()
            Me(Me.tableistOffice.office_TechIdColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Lets callers branch before reading office_SysActive, whose getter would throw on an
        ''' empty cell.
        ''' </summary>
        Public Function Isoffice_SysActiveNull() As Boolean
            Return Me.IsNull(Me.tableistOffice.office_SysActiveColumn)
        End Function
        
        Public Sub Setoffice_SysActiveNull()
            Me(Me.tableistOffice.office_SysActiveColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_center_TechIdNull() As Boolean
            Return Me.IsNull(Me.tableistOffice.office_center_TechIdColumn)
        End Function
        
        Public Sub Setoffice_center_TechIdNull()
            Me(Me.tableistOffice.office_center_TechIdColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_NameNull() As Boolean
            Return Me.IsNull(Me.tableistOffice.office_NameColumn)
        End Function
        
        ''' <summary>
        ''' Clears the name by storing DBNull. Afterwards Isoffice_NameNull returns True and
        ''' office_Name throws until a new string is written.
        ''' </summary>
        Public Sub Setoffice_NameNull()
            Me(Me.tableistOffice.office_NameColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_PostCodeNull() As Boolean
            Return Me.IsNull(Me.tableistOffice.office_PostCodeColumn)
        End Function
        
        Public Sub Setoffice_PostCodeNull()
            Me(Me.tableistOffice.office_PostCodeColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_CityNull() As Boolean
            Return Me.IsNull(Me.tableistOffice.office_CityColumn)
        End Function
        
        Public Sub Setoffice_CityNull()
            Me(Me.tableistOffice.office_CityColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_AddressNull() As Boolean
            Return Me.IsNull(Me.tableistOffice.office_AddressColumn)
        End Function
        
        Public Sub Setoffice_AddressNull()
            Me(Me.tableistOffice.office_AddressColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_TelephoneNull() As Boolean
            Return Me.IsNull(Me.tableistOffice.office_TelephoneColumn)
        End Function
        
        Public Sub Setoffice_TelephoneNull()
            Me(Me.tableistOffice.office_TelephoneColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_FaxNull() As Boolean
            Return Me.IsNull(Me.tableistOffice.office_FaxColumn)
        End Function
        
        Public Sub Setoffice_FaxNull()
            Me(Me.tableistOffice.office_FaxColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_EmailNull() As Boolean
            Return Me.IsNull(Me.tableistOffice.office_EmailColumn)
        End Function
        
        Public Sub Setoffice_EmailNull()
            Me(Me.tableistOffice.office_EmailColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_ContactNull() As Boolean
            Return Me.IsNull(Me.tableistOffice.office_ContactColumn)
        End Function
        
        Public Sub Setoffice_ContactNull()
            Me(Me.tableistOffice.office_ContactColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_NUCodeNull() As Boolean
            Return Me.IsNull(Me.tableistOffice.office_NUCodeColumn)
        End Function
        
        Public Sub Setoffice_NUCodeNull()
            Me(Me.tableistOffice.office_NUCodeColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_IATANull() As Boolean
            Return Me.IsNull(Me.tableistOffice.office_IATAColumn)
        End Function
        
        Public Sub Setoffice_IATANull()
            Me(Me.tableistOffice.office_IATAColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Check this before reading office_Active. True means the flag was never set or was
        ''' cleared with Setoffice_ActiveNull.
        ''' </summary>
        Public Function Isoffice_ActiveNull() As Boolean
            Return Me.IsNull(Me.tableistOffice.office_ActiveColumn)
        End Function
        
        Public Sub Setoffice_ActiveNull()
            Me(Me.tableistOffice.office_ActiveColumn) = System.Convert.DBNull
        End Sub
        
        Public Function Isoffice_QUALARA_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistOffice.office_QUALARA_UniIdColumn)
        End Function
        
        Public Sub Setoffice_QUALARA_UniIdNull()
            Me(Me.tableistOffice.office_QUALARA_UniIdColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reports DBNull for office_trag_UniId, letting callers skip the throwing getter when the
        ''' value is absent.
        ''' </summary>
        Public Function Isoffice_trag_UniIdNull() As Boolean
            Return Me.IsNull(Me.tableistOffice.office_trag_UniIdColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in office_trag_UniId, which changes the result of Isoffice_trag_UniIdNull
        ''' above to True.
        ''' </summary>
        Public Sub Setoffice_trag_UniIdNull()
            Me(Me.tableistOffice.office_trag_UniIdColumn) = System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
