' Defines a typed ADO.NET table of center records and its typed row class, both nested in the
' CashReceiptDS DataSet. InitClass builds the schema: a fixed list of typed columns and an
' auto-incremented, read-only primary key on center_UniId. The table builds every row object
' through NewRowFromBuilder, so each row is an istCenterRow; this lets the overridden row events
' cast e.Row and re-raise as typed events. Each row caches its owning table and reads and writes
' cells through the column objects created in InitClass, so those columns must exist before any
' row is built. Typed getters turn a DBNull cell into a StrongTypingException instead of returning
' a default.
Partial Public Class CashReceiptDS
	Inherits DataSet


    Partial Public Class istCenterDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Each field assigned here is the object the row properties later index by. Adding,
        ''' renaming or retyping a column therefore means changing the field, the column name string
        ''' and the matching row property together. Columns are added in the listed order, so
        ''' center_UniId is ordinal 0 and the rest follow in sequence. That order matters to code
        ''' that reads cells by position or passes a value array to the row collection.
        ''' </summary>
        Private Sub InitClass()
            ' MappingType.Element makes the column serialize as a child element when the DataSet
            ' is written as XML. The Nothing expression argument makes it a plain stored column
            ' rather than a computed one.
            Me.columncenter_UniId = New DataColumn("center_UniId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_UniId)
            Me.columncenter_TechId = New DataColumn("center_TechId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_TechId)
            Me.columncenter_SysActive = New DataColumn("center_SysActive", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_SysActive)
            Me.columncenter_MiteNia_UniId = New DataColumn("center_MiteNia_UniId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_MiteNia_UniId)
            Me.columncenter_Name = New DataColumn("center_Name", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_Name)
            Me.columncenter_ShortName = New DataColumn("center_ShortName", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_ShortName)
            Me.columncenter_PostCode = New DataColumn("center_PostCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_PostCode)
            Me.columncenter_City = New DataColumn("center_City", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_City)
            Me.columncenter_Address = New DataColumn("center_Address", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_Address)
            Me.columncenter_Country = New DataColumn("center_Country", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_Country)
            Me.columncenter_BillPostCode = New DataColumn("center_BillPostCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_BillPostCode)
            Me.columncenter_BillCity = New DataColumn("center_BillCity", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_BillCity)
            Me.columncenter_BillAddress = New DataColumn("center_BillAddress", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_BillAddress)
            Me.columncenter_Telephone = New DataColumn("center_Telephone", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_Telephone)
            Me.columncenter_Fax = New DataColumn("center_Fax", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_Fax)
            Me.columncenter_Email = New DataColumn("center_Email", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_Email)
            Me.columncenter_Web = New DataColumn("center_Web", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_Web)
            Me.columncenter_TaxNumber = New DataColumn("center_TaxNumber", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_TaxNumber)
            Me.columncenter_EUTaxNumber = New DataColumn("center_EUTaxNumber", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_EUTaxNumber)
            Me.columncenter_Licence = New DataColumn("center_Licence", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_Licence)
            ' Stored as DateTime, so any time of day is kept along with the date; the row property
            ' exposes it as a VB Date, which is the same type.
            Me.columncenter_Date = New DataColumn("center_Date", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_Date)
            Me.columncenter_InvoiceCopy = New DataColumn("center_InvoiceCopy", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_InvoiceCopy)
            Me.columncenter_InvoiceDeadLine = New DataColumn("center_InvoiceDeadLine", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_InvoiceDeadLine)
            ' This column and the three fee columns that follow use Decimal, so amounts keep exact
            ' decimal digits; for example 0.1 plus 0.2 sums to exactly 0.3, which a Double column
            ' would not give.
            Me.columncenter_GeneralProfit = New DataColumn("center_GeneralProfit", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_GeneralProfit)
            Me.columncenter_ModifyFee = New DataColumn("center_ModifyFee", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_ModifyFee)
            Me.columncenter_CancelFee = New DataColumn("center_CancelFee", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_CancelFee)
            Me.columncenter_StornoFee = New DataColumn("center_StornoFee", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_StornoFee)
            ' center_StornoNone, center_StornoInc and center_StornoAdd are three independent
            ' Boolean columns. Nothing in the schema stops more than one of them being True, or
            ' all of them being DBNull, so any exclusivity has to be kept by the code that writes
            ' them.
            Me.columncenter_StornoNone = New DataColumn("center_StornoNone", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_StornoNone)
            Me.columncenter_StornoInc = New DataColumn("center_StornoInc", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_StornoInc)
            Me.columncenter_StornoAdd = New DataColumn("center_StornoAdd", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_StornoAdd)
            Me.columncenter_StornoDateFrom = New DataColumn("center_StornoDateFrom", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_StornoDateFrom)
            Me.columncenter_Proforma = New DataColumn("center_Proforma", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_Proforma)
            Me.columncenter_CurrencyEnabled = New DataColumn("center_CurrencyEnabled", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_CurrencyEnabled)
            Me.columncenter_ReceiptRequired = New DataColumn("center_ReceiptRequired", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_ReceiptRequired)
            Me.columncenter_DetailedInvoice = New DataColumn("center_DetailedInvoice", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_DetailedInvoice)
            Me.columncenter_ShowPaymentInvoice = New DataColumn("center_ShowPaymentInvoice", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_ShowPaymentInvoice)
            Me.columncenter_ShowMite = New DataColumn("center_ShowMite", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_ShowMite)
            Me.columncenter_StornoFullFillToday = New DataColumn("center_StornoFullFillToday", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_StornoFullFillToday)
            Me.columncenter_defaultcurrency_UniId = New DataColumn("center_defaultcurrency_UniId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_defaultcurrency_UniId)
            Me.columncenter_bookkeeper_UniId = New DataColumn("center_bookkeeper_UniId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_bookkeeper_UniId)
            Me.columncenter_QUALARAFilePath = New DataColumn("center_QUALARAFilePath", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_QUALARAFilePath)
            Me.columncenter_NUraIP = New DataColumn("center_NUraIP", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_NUraIP)
            ' Byte() columns hold binary values as whole arrays, and when the DataSet is written
            ' as XML they are emitted as base64 text; the table applies no length or content rule
            ' to them.
            Me.columncenter_NALogin = New DataColumn("center_NALogin", GetType(System.Byte()), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_NALogin)
            Me.columncenter_NAPassword = New DataColumn("center_NAPassword", GetType(System.Byte()), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_NAPassword)
            Me.columncenter_MiteNiaSQLLogin = New DataColumn("center_MiteNiaSQLLogin", GetType(System.Byte()), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_MiteNiaSQLLogin)
            Me.columncenter_MiteNiaSQLPassword = New DataColumn("center_MiteNiaSQLPassword", GetType(System.Byte()), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_MiteNiaSQLPassword)
            Me.columncenter_FinancialClose = New DataColumn("center_FinancialClose", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_FinancialClose)
            Me.columncenter_CompanyLogo = New DataColumn("center_CompanyLogo", GetType(System.Byte()), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_CompanyLogo)
            Me.columncenter_Lock = New DataColumn("center_Lock", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_Lock)
            ' Byte columns accept only 0 to 255, so a value such as 256 cannot be stored in any of
            ' the three version parts. Assigned values are converted to Byte by the column.
            Me.columncenter_VersionMajor = New DataColumn("center_VersionMajor", GetType(System.Byte), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_VersionMajor)
            Me.columncenter_VersionMinor = New DataColumn("center_VersionMinor", GetType(System.Byte), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_VersionMinor)
            Me.columncenter_VersionBuild = New DataColumn("center_VersionBuild", GetType(System.Byte), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_VersionBuild)
            Me.columncenter_PdfFilesPath = New DataColumn("center_PdfFilesPath", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_PdfFilesPath)
            Me.columncenter_BookKeepingMarkDelivered = New DataColumn("center_BookKeepingMarkDelivered", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_BookKeepingMarkDelivered)
            Me.columncenter_UsePartnerBookingCode = New DataColumn("center_UsePartnerBookingCode", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncenter_UsePartnerBookingCode)
            ' The True argument makes this constraint the table's primary key, so Rows.Find can
            ' look up a row by center_UniId. Adding a second row with a key already present raises
            ' a ConstraintException.
            Me.Constraints.Add(New UniqueConstraint("CashReceiptDSKey7", New DataColumn() {Me.columncenter_UniId}, True))
            ' AutoIncrement fills the key when a new row is created, using the default seed 0 and
            ' step 1 unless those are changed. Three rows created in a fresh table therefore get
            ' 0, 1 and 2.
            Me.columncenter_UniId.AutoIncrement = True
            ' Because auto-increment gives every new row a key, the non-null rule only matters
            ' when a caller explicitly stores DBNull, which raises a NoNullAllowedException.
            Me.columncenter_UniId.AllowDBNull = False
            ' Read-only blocks ordinary assignments to the key once it is set. Together with the
            ' unique flag, this keeps center_UniId a fixed identity for each row.
            Me.columncenter_UniId.ReadOnly = True
            Me.columncenter_UniId.Unique = True
        End Sub

        ''' <summary>
        ''' NewRow returns a detached row holding default values and the next auto-increment key.
        ''' The row is not part of Rows until the caller adds it, so constraint checks and the add
        ''' events only apply at that point. The cast cannot fail because NewRow builds its rows
        ''' through NewRowFromBuilder.
        ''' </summary>
        Public Function NewistCenterRow() As istCenterRow
            Return CType(Me.NewRow, istCenterRow)
        End Function

        ''' <summary>
        ''' DataTable calls this whenever it needs a row object, for NewRow and when loading data
        ''' alike, so every row in this table is an istCenterRow. The typed casts in NewistCenterRow
        ''' and the event overrides depend on this.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New istCenterRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base table which row class it holds, for example when it allocates arrays of
        ''' rows; it must name the same type that NewRowFromBuilder creates.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(istCenterRow)
        End Function

        ''' <summary>
        ''' The base call runs first, so handlers of the untyped RowChanged event see the change
        ''' before handlers of the typed event. e.Action is passed through unchanged, telling
        ''' subscribers whether the row was added, changed, committed or rolled back.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent istCenterRowChanged(Me, New istCenterRowChangeEvent(CType(e.Row, istCenterRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised before a change is applied. An exception thrown from a handler propagates out of
        ''' the assignment or Rows.Add and the change is not made, so this is where an edit can be
        ''' vetoed.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent istCenterRowChanging(Me, New istCenterRowChangeEvent(CType(e.Row, istCenterRow), e.Action))
        End Sub

        ''' <summary>
        ''' By now a deleted row is no longer readable through its current values. Handlers that
        ''' read it get a DeletedRowInaccessibleException unless they ask for the Original version.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent istCenterRowDeleted(Me, New istCenterRowChangeEvent(CType(e.Row, istCenterRow), e.Action))
        End Sub

        ''' <summary>
        ''' Fires while the row's values can still be read, so handlers that need a row's contents
        ''' before it is removed or marked deleted belong on this event.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent istCenterRowDeleting(Me, New istCenterRowChangeEvent(CType(e.Row, istCenterRow), e.Action))
        End Sub

        ''' <summary>
        ''' Rows.Remove takes the row out of the collection entirely instead of marking it deleted,
        ''' so a later data adapter update sends no delete for it. Calling Delete on the row is the
        ''' path that records the deletion for saving.
        ''' </summary>
        Public Sub RemoveistCenterRow(ByVal row As istCenterRow)
            Me.Rows.Remove(row)
        End Sub

    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
   Partial Public Class istCenterRow
        Inherits DataRow

        ''' <summary>
        ''' Typed reference to the owning table, set once in the constructor, so each property can
        ''' reach its column object without casting Table on every access.
        ''' </summary>
        Private tableistCenter As istCenterDataTable

        ''' <summary>
        ''' Friend access means callers outside the assembly cannot construct rows directly; rows
        ''' come from the table's NewRowFromBuilder, and the DataRowBuilder ties the new row to that
        ''' table.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The cast holds because only istCenterDataTable builds rows of this class. The cached
            ' reference stays valid after the row is removed from Rows, since the row keeps its
            ' Table.
            Me.tableistCenter = CType(Me.Table, istCenterDataTable)
        End Sub


        ''' <summary>
        ''' There is no Try block here. The key column disallows DBNull and receives a value as soon
        ''' as the row is created, so the cast does not meet DBNull in normal use. Writes through
        ''' the setter are subject to the read-only flag set in InitClass.
        ''' </summary>
        Public Property center_UniId() As Integer
            Get
                Return CType(Me(Me.tableistCenter.center_UniIdColumn), Integer)
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableistCenter.center_UniIdColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Every nullable column below uses this getter pattern. Casting a DBNull cell throws
        ''' InvalidCastException, which is rethrown as StrongTypingException with the original as
        ''' the inner exception. A row made by NewistCenterRow and never filled in holds DBNull
        ''' here, so reading center_TechId throws rather than returning 0.
        ''' </summary>
        Public Property center_TechId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_TechIdColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                ' The setter stores the value without catching anything, so conversion and
                ' constraint errors from the indexer reach the caller. For a row already in the
                ' table, the assignment can raise the changing and changed events overridden on
                ' the table.
                Me(Me.tableistCenter.center_TechIdColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' An unset flag does not read as False; reading it throws. Code that may meet an unset
        ''' cell can test it first with the row's IsNull method before calling this getter.
        ''' </summary>
        Public Property center_SysActive() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_SysActiveColumn), Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Boolean)
                Me(Me.tableistCenter.center_SysActiveColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Holds an Int32 like the key, but the schema puts no uniqueness or non-null rule on it,
        ''' so duplicate values across rows and DBNull cells are both allowed.
        ''' </summary>
        Public Property center_MiteNia_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_MiteNia_UniIdColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableistCenter.center_MiteNia_UniIdColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' For strings, casting DBNull also throws InvalidCastException, so an unset name surfaces
        ''' as a StrongTypingException rather than Nothing or an empty string. An empty string
        ''' stored in the cell is returned as it is.
        ''' </summary>
        Public Property center_Name() As String
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_NameColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                ' InitClass sets no length or format limit on any string column, so this setter
                ' and the other string setters accept any text, including an empty string.
                Me(Me.tableistCenter.center_NameColumn) = Value
            End Set
        End Property

        Public Property center_ShortName() As String
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_ShortNameColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableistCenter.center_ShortNameColumn) = Value
            End Set
        End Property

        Public Property center_PostCode() As String
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_PostCodeColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableistCenter.center_PostCodeColumn) = Value
            End Set
        End Property

        Public Property center_City() As String
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_CityColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableistCenter.center_CityColumn) = Value
            End Set
        End Property

        Public Property center_Address() As String
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_AddressColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableistCenter.center_AddressColumn) = Value
            End Set
        End Property

        Public Property center_Country() As String
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_CountryColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableistCenter.center_CountryColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' The Bill address fields are separate columns from center_PostCode, center_City and
        ''' center_Address. Nothing here copies one set into the other, so each has to be written on
        ''' its own.
        ''' </summary>
        Public Property center_BillPostCode() As String
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_BillPostCodeColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableistCenter.center_BillPostCodeColumn) = Value
            End Set
        End Property

        Public Property center_BillCity() As String
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_BillCityColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableistCenter.center_BillCityColumn) = Value
            End Set
        End Property

        Public Property center_BillAddress() As String
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_BillAddressColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableistCenter.center_BillAddressColumn) = Value
            End Set
        End Property

        Public Property center_Telephone() As String
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_TelephoneColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableistCenter.center_TelephoneColumn) = Value
            End Set
        End Property

        Public Property center_Fax() As String
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_FaxColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableistCenter.center_FaxColumn) = Value
            End Set
        End Property

        Public Property center_Email() As String
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_EmailColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableistCenter.center_EmailColumn) = Value
            End Set
        End Property

        Public Property center_Web() As String
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_WebColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableistCenter.center_WebColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Tax numbers are kept as strings, so leading zeros and separators survive unchanged; the
        ''' table does not check their format.
        ''' </summary>
        Public Property center_TaxNumber() As String
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_TaxNumberColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableistCenter.center_TaxNumberColumn) = Value
            End Set
        End Property

        Public Property center_EUTaxNumber() As String
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_EUTaxNumberColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableistCenter.center_EUTaxNumberColumn) = Value
            End Set
        End Property

        Public Property center_Licence() As String
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_LicenceColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableistCenter.center_LicenceColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' The cast returns the stored DateTime unchanged, time of day included, and an unset cell
        ''' goes through the same StrongTypingException path as the other getters.
        ''' </summary>
        Public Property center_Date() As Date
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_DateColumn), Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Date)
                Me(Me.tableistCenter.center_DateColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' The schema gives this Integer no range, so zero or negative counts are stored and
        ''' returned as given. An unset cell throws instead of reading as 0.
        ''' </summary>
        Public Property center_InvoiceCopy() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_InvoiceCopyColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableistCenter.center_InvoiceCopyColumn) = Value
            End Set
        End Property

        Public Property center_InvoiceDeadLine() As Integer
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_InvoiceDeadLineColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableistCenter.center_InvoiceDeadLineColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Decimal getters like this one return the stored value exactly. An unset amount throws
        ''' instead of reading as 0, so code that sums these fields must skip or default unset cells
        ''' itself.
        ''' </summary>
        Public Property center_GeneralProfit() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_GeneralProfitColumn), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableistCenter.center_GeneralProfitColumn) = Value
            End Set
        End Property

        Public Property center_ModifyFee() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_ModifyFeeColumn), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableistCenter.center_ModifyFeeColumn) = Value
            End Set
        End Property

        Public Property center_CancelFee() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_CancelFeeColumn), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableistCenter.center_CancelFeeColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Same Decimal pattern as the other fee getters; the value is returned exactly as stored,
        ''' with no rounding or sign check applied here.
        ''' </summary>
        Public Property center_StornoFee() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_StornoFeeColumn), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableistCenter.center_StornoFeeColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Like the other Storno flag getters, an unset cell is reported by throwing, so an unset
        ''' flag cannot be mistaken for False by callers that catch nothing.
        ''' </summary>
        Public Property center_StornoNone() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableistCenter.center_StornoNoneColumn), Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Boolean)
                Me(Me.tableistCenter.center_StornoNoneColumn) = Value
            End Set
        End Property

    End Class

End Class
