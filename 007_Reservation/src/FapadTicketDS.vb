' Defines a typed in-memory table for ticket records and a typed row class that reads and writes
' its columns as .NET-typed properties. InitClass builds the 49 columns in a fixed order, sets
' their defaults and makes fp_UniId an auto-decrementing primary key. InitVars rebinds the column
' fields by name after a Clone. Because NewRowFromBuilder always produces isvFapadTicketRow, the
' casts in the add, find and event methods all hold. Each row caches its owning table in its
' constructor and uses that table's column fields in every property.
Partial Public Class FapadTicketDS
    Inherits DataSet

    Partial Public Class isvFapadTicketDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Gets a row from NewRow, which goes through NewRowFromBuilder, so the cast always
        ''' succeeds and the row starts with the column defaults. It then overwrites the row
        ''' positionally through ItemArray and attaches it. The array has 49 slots matching the 49
        ''' columns in InitClass order, so adding, removing or reordering a column there means
        ''' changing this array to match. The Nothing in slot 0 leaves fp_UniId at its
        ''' auto-increment value instead of a caller value.
        ''' </summary>
        Public Function AddisvFapadTicketRow(ByVal fp_SysActive As Boolean, ByVal fp_paymode_UniId As Integer, ByVal fp_TrId As String, ByVal fp_Auth As String, ByVal fp_Approve As String, ByVal fp_airline_UniId As Integer, ByVal fp_BookDate As Date, ByVal fp_curr_UniId As Integer, ByVal fp_GTotal As Decimal, ByVal fp_TAX As Decimal, ByVal fp_ServiceFee As Decimal, ByVal fp_ForeignGTotal As Decimal, ByVal fp_curr_UniId_Foreign As Integer, ByVal fp_Route As String, ByVal fp_Comment As String, ByVal fp_Segments As Integer, ByVal fp_ImportDate As Date, ByVal fp_NotInvoice As Boolean, ByVal fp_RecordLocator As String, ByVal fp_Reference As String, ByVal fp_LCC As String, ByVal fp_Way As Boolean, ByVal fp_LTkDay As Date, ByVal fp_office_TechId As Integer, ByVal fp_ElectronicTicket As Boolean, ByVal fp_BookerName As String, ByVal fp_BookerZip As String, ByVal fp_BookerCity As String, ByVal fp_BookerAddress As String, ByVal fp_BookerPhone As String, ByVal fp_BookerCell As String, ByVal fp_BookerFax As String, ByVal fp_BookerEmail As String, ByVal fp_InvoiceName As String, ByVal fp_InvoiceZip As String, ByVal fp_InvoiceCity As String, ByVal fp_InvoiceAddress As String, ByVal fp_InvoicePhone As String, ByVal fp_InvoiceCell As String, ByVal fp_InvoiceFax As String, ByVal fp_InvoiceBill As Boolean, ByVal selected As Boolean, ByVal inv_UniId As Integer, ByVal inv_Number As String, ByVal inv_MakeOutDate As Date, ByVal supp_UniId As Integer, ByVal supp_Number As String, ByVal supp_MakeOutDate As Date) As isvFapadTicketRow
            Dim rowisvFapadTicketRow As isvFapadTicketRow = CType(Me.NewRow, isvFapadTicketRow)
            ' Value-type arguments such as Date, Integer and Boolean are boxed and never null. A
            ' caller therefore cannot leave a date column DBNull through this method, because
            ' passing Nothing for a Date parameter supplies its default Date value.
            rowisvFapadTicketRow.ItemArray = New Object() {Nothing, fp_SysActive, fp_paymode_UniId, fp_TrId, fp_Auth, fp_Approve, fp_airline_UniId, fp_BookDate, fp_curr_UniId, fp_GTotal, fp_TAX, fp_ServiceFee, fp_ForeignGTotal, fp_curr_UniId_Foreign, fp_Route, fp_Comment, fp_Segments, fp_ImportDate, fp_NotInvoice, fp_RecordLocator, fp_Reference, fp_LCC, fp_Way, fp_LTkDay, fp_office_TechId, fp_ElectronicTicket, fp_BookerName, fp_BookerZip, fp_BookerCity, fp_BookerAddress, fp_BookerPhone, fp_BookerCell, fp_BookerFax, fp_BookerEmail, fp_InvoiceName, fp_InvoiceZip, fp_InvoiceCity, fp_InvoiceAddress, fp_InvoicePhone, fp_InvoiceCell, fp_InvoiceFax, fp_InvoiceBill, selected, inv_UniId, inv_Number, inv_MakeOutDate, supp_UniId, supp_Number, supp_MakeOutDate}
            ' Attaching the row enforces the fp_UniId unique constraint and raises RowChanging and
            ' RowChanged with action Add. The overrides below forward these as the typed events.
            ' The first row added this way gets key -1, the next -2, and so on.
            Me.Rows.Add(rowisvFapadTicketRow)
            Return rowisvFapadTicketRow
        End Function

        ''' <summary>
        ''' Rows.Find searches on the primary key, which the UniqueConstraint created with True in
        ''' InitClass sets to fp_UniId. The lookup returns Nothing when no row has that key, and
        ''' CType of Nothing stays Nothing, so callers must test for it. For example,
        ''' FindByfp_UniId(-1) right after the first AddisvFapadTicketRow returns that row.
        ''' </summary>
        Public Function FindByfp_UniId(ByVal fp_UniId As Integer) As isvFapadTicketRow
            Return CType(Me.Rows.Find(New Object() {fp_UniId}), isvFapadTicketRow)
        End Function

        ''' <summary>
        ''' For Each over the table walks Rows directly. Every item is an isvFapadTicketRow,
        ''' including rows marked Deleted but not yet accepted, and reading a field of such a row
        ''' throws.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' The base Clone copies the schema but not the rows, creating the new instance through
        ''' CreateInstance. InitVars then points the clone's column fields at the clone's own
        ''' columns. Without it, the typed row properties on the clone would not have the clone's
        ''' column objects to read from.
        ''' </summary>
        Public Overrides Function Clone() As System.Data.DataTable
            Dim cln As isvFapadTicketDataTable = CType(MyBase.Clone, isvFapadTicketDataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' DataTable calls this whenever it needs a fresh table of the same kind, for example in
        ''' Clone. Returning the typed class is what makes the cast in Clone valid.
        ''' </summary>
        Protected Overrides Function CreateInstance() As System.Data.DataTable
            Return New isvFapadTicketDataTable
        End Function

        ''' <summary>
        ''' Looks each column up by the exact name used in InitClass. The string indexer returns
        ''' Nothing for a name that is absent, so a renamed column would leave its field Nothing.
        ''' The row properties that use that field would then fail only when accessed.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnfp_UniId = MyBase.Columns("fp_UniId")
            Me.columnfp_SysActive = MyBase.Columns("fp_SysActive")
            Me.columnfp_paymode_UniId = MyBase.Columns("fp_paymode_UniId")
            Me.columnfp_TrId = MyBase.Columns("fp_TrId")
            Me.columnfp_Auth = MyBase.Columns("fp_Auth")
            Me.columnfp_Approve = MyBase.Columns("fp_Approve")
            Me.columnfp_airline_UniId = MyBase.Columns("fp_airline_UniId")
            Me.columnfp_BookDate = MyBase.Columns("fp_BookDate")
            Me.columnfp_curr_UniId = MyBase.Columns("fp_curr_UniId")
            Me.columnfp_GTotal = MyBase.Columns("fp_GTotal")
            Me.columnfp_TAX = MyBase.Columns("fp_TAX")
            Me.columnfp_ServiceFee = MyBase.Columns("fp_ServiceFee")
            Me.columnfp_ForeignGTotal = MyBase.Columns("fp_ForeignGTotal")
            Me.columnfp_curr_UniId_Foreign = MyBase.Columns("fp_curr_UniId_Foreign")
            Me.columnfp_Route = MyBase.Columns("fp_Route")
            Me.columnfp_Comment = MyBase.Columns("fp_Comment")
            Me.columnfp_Segments = MyBase.Columns("fp_Segments")
            Me.columnfp_ImportDate = MyBase.Columns("fp_ImportDate")
            Me.columnfp_NotInvoice = MyBase.Columns("fp_NotInvoice")
            Me.columnfp_RecordLocator = MyBase.Columns("fp_RecordLocator")
            Me.columnfp_Reference = MyBase.Columns("fp_Reference")
            Me.columnfp_LCC = MyBase.Columns("fp_LCC")
            Me.columnfp_Way = MyBase.Columns("fp_Way")
            Me.columnfp_LTkDay = MyBase.Columns("fp_LTkDay")
            Me.columnfp_office_TechId = MyBase.Columns("fp_office_TechId")
            Me.columnfp_ElectronicTicket = MyBase.Columns("fp_ElectronicTicket")
            Me.columnfp_BookerName = MyBase.Columns("fp_BookerName")
            Me.columnfp_BookerZip = MyBase.Columns("fp_BookerZip")
            Me.columnfp_BookerCity = MyBase.Columns("fp_BookerCity")
            Me.columnfp_BookerAddress = MyBase.Columns("fp_BookerAddress")
            Me.columnfp_BookerPhone = MyBase.Columns("fp_BookerPhone")
            Me.columnfp_BookerCell = MyBase.Columns("fp_BookerCell")
            Me.columnfp_BookerFax = MyBase.Columns("fp_BookerFax")
            Me.columnfp_BookerEmail = MyBase.Columns("fp_BookerEmail")
            Me.columnfp_InvoiceName = MyBase.Columns("fp_InvoiceName")
            Me.columnfp_InvoiceZip = MyBase.Columns("fp_InvoiceZip")
            Me.columnfp_InvoiceCity = MyBase.Columns("fp_InvoiceCity")
            Me.columnfp_InvoiceAddress = MyBase.Columns("fp_InvoiceAddress")
            Me.columnfp_InvoicePhone = MyBase.Columns("fp_InvoicePhone")
            Me.columnfp_InvoiceCell = MyBase.Columns("fp_InvoiceCell")
            Me.columnfp_InvoiceFax = MyBase.Columns("fp_InvoiceFax")
            Me.columnfp_InvoiceBill = MyBase.Columns("fp_InvoiceBill")
            Me.columnselected = MyBase.Columns("selected")
            Me.columninv_UniId = MyBase.Columns("inv_UniId")
            Me.columninv_Number = MyBase.Columns("inv_Number")
            Me.columninv_MakeOutDate = MyBase.Columns("inv_MakeOutDate")
            Me.columnsupp_UniId = MyBase.Columns("supp_UniId")
            Me.columnsupp_Number = MyBase.Columns("supp_Number")
            Me.columnsupp_MakeOutDate = MyBase.Columns("supp_MakeOutDate")
        End Sub

        ''' <summary>
        ''' Column creation order fixes each column's ordinal, which is the position
        ''' AddisvFapadTicketRow relies on when it fills ItemArray. Constraints and defaults are
        ''' applied only after every column exists.
        ''' </summary>
        Private Sub InitClass()
            Me.columnfp_UniId = New DataColumn("fp_UniId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfp_UniId)
            Me.columnfp_SysActive = New DataColumn("fp_SysActive", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfp_SysActive)
            Me.columnfp_paymode_UniId = New DataColumn("fp_paymode_UniId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfp_paymode_UniId)
            Me.columnfp_TrId = New DataColumn("fp_TrId", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfp_TrId)
            Me.columnfp_Auth = New DataColumn("fp_Auth", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfp_Auth)
            Me.columnfp_Approve = New DataColumn("fp_Approve", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfp_Approve)
            Me.columnfp_airline_UniId = New DataColumn("fp_airline_UniId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfp_airline_UniId)
            Me.columnfp_BookDate = New DataColumn("fp_BookDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfp_BookDate)
            Me.columnfp_curr_UniId = New DataColumn("fp_curr_UniId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfp_curr_UniId)
            Me.columnfp_GTotal = New DataColumn("fp_GTotal", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfp_GTotal)
            Me.columnfp_TAX = New DataColumn("fp_TAX", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfp_TAX)
            Me.columnfp_ServiceFee = New DataColumn("fp_ServiceFee", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfp_ServiceFee)
            Me.columnfp_ForeignGTotal = New DataColumn("fp_ForeignGTotal", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfp_ForeignGTotal)
            Me.columnfp_curr_UniId_Foreign = New DataColumn("fp_curr_UniId_Foreign", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfp_curr_UniId_Foreign)
            Me.columnfp_Route = New DataColumn("fp_Route", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfp_Route)
            Me.columnfp_Comment = New DataColumn("fp_Comment", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfp_Comment)
            Me.columnfp_Segments = New DataColumn("fp_Segments", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfp_Segments)
            Me.columnfp_ImportDate = New DataColumn("fp_ImportDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfp_ImportDate)
            Me.columnfp_NotInvoice = New DataColumn("fp_NotInvoice", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfp_NotInvoice)
            Me.columnfp_RecordLocator = New DataColumn("fp_RecordLocator", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfp_RecordLocator)
            Me.columnfp_Reference = New DataColumn("fp_Reference", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfp_Reference)
            Me.columnfp_LCC = New DataColumn("fp_LCC", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfp_LCC)
            Me.columnfp_Way = New DataColumn("fp_Way", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfp_Way)
            Me.columnfp_LTkDay = New DataColumn("fp_LTkDay", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfp_LTkDay)
            Me.columnfp_office_TechId = New DataColumn("fp_office_TechId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfp_office_TechId)
            Me.columnfp_ElectronicTicket = New DataColumn("fp_ElectronicTicket", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfp_ElectronicTicket)
            Me.columnfp_BookerName = New DataColumn("fp_BookerName", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfp_BookerName)
            Me.columnfp_BookerZip = New DataColumn("fp_BookerZip", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfp_BookerZip)
            Me.columnfp_BookerCity = New DataColumn("fp_BookerCity", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfp_BookerCity)
            Me.columnfp_BookerAddress = New DataColumn("fp_BookerAddress", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfp_BookerAddress)
            Me.columnfp_BookerPhone = New DataColumn("fp_BookerPhone", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfp_BookerPhone)
            Me.columnfp_BookerCell = New DataColumn("fp_BookerCell", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfp_BookerCell)
            Me.columnfp_BookerFax = New DataColumn("fp_BookerFax", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfp_BookerFax)
            Me.columnfp_BookerEmail = New DataColumn("fp_BookerEmail", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfp_BookerEmail)
            Me.columnfp_InvoiceName = New DataColumn("fp_InvoiceName", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfp_InvoiceName)
            Me.columnfp_InvoiceZip = New DataColumn("fp_InvoiceZip", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfp_InvoiceZip)
            Me.columnfp_InvoiceCity = New DataColumn("fp_InvoiceCity", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfp_InvoiceCity)
            Me.columnfp_InvoiceAddress = New DataColumn("fp_InvoiceAddress", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfp_InvoiceAddress)
            Me.columnfp_InvoicePhone = New DataColumn("fp_InvoicePhone", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfp_InvoicePhone)
            Me.columnfp_InvoiceCell = New DataColumn("fp_InvoiceCell", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfp_InvoiceCell)
            Me.columnfp_InvoiceFax = New DataColumn("fp_InvoiceFax", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfp_InvoiceFax)
            Me.columnfp_InvoiceBill = New DataColumn("fp_InvoiceBill", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfp_InvoiceBill)
            Me.columnselected = New DataColumn("selected", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnselected)
            Me.columninv_UniId = New DataColumn("inv_UniId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_UniId)
            Me.columninv_Number = New DataColumn("inv_Number", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_Number)
            Me.columninv_MakeOutDate = New DataColumn("inv_MakeOutDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninv_MakeOutDate)
            Me.columnsupp_UniId = New DataColumn("supp_UniId", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_UniId)
            Me.columnsupp_Number = New DataColumn("supp_Number", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_Number)
            Me.columnsupp_MakeOutDate = New DataColumn("supp_MakeOutDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupp_MakeOutDate)
            ' The third argument True makes this constraint the table's primary key on fp_UniId.
            ' FindByfp_UniId depends on that, and Rows.Add rejects a second row with an existing
            ' key.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnfp_UniId}, True))
            ' A seed of -1 and a step of -1 give rows created in memory the keys -1, -2, -3 and so
            ' on. Those negative keys cannot equal any zero or positive key already loaded into
            ' the column.
            Me.columnfp_UniId.AutoIncrement = True
            Me.columnfp_UniId.AutoIncrementSeed = -1
            Me.columnfp_UniId.AutoIncrementStep = -1
            Me.columnfp_UniId.AllowDBNull = False
            ' Once a row is in the table, its key cannot be assigned. That makes the fp_UniId
            ' property setter usable only on rows that are not yet attached.
            Me.columnfp_UniId.ReadOnly = True
            Me.columnfp_UniId.Unique = True
            ' NewRow fills these defaults into every new row, so a row from NewisvFapadTicketRow
            ' starts with True, ids of 1 or 0, zero amounts and empty strings. fp_BookDate,
            ' fp_ImportDate, fp_LTkDay, inv_MakeOutDate and supp_MakeOutDate get no default and
            ' stay DBNull until they are set.
            Me.columnfp_SysActive.DefaultValue = CType(True, Boolean)
            ' The default for fp_paymode_UniId, fp_curr_UniId and fp_curr_UniId_Foreign is 1. The
            ' other id columns given a default, fp_airline_UniId, fp_office_TechId, inv_UniId and
            ' supp_UniId, default to 0.
            Me.columnfp_paymode_UniId.DefaultValue = CType(1, Integer)
            Me.columnfp_TrId.DefaultValue = CType("", String)
            Me.columnfp_Auth.DefaultValue = CType("", String)
            Me.columnfp_Approve.DefaultValue = CType("", String)
            Me.columnfp_airline_UniId.DefaultValue = CType(0, Integer)
            Me.columnfp_curr_UniId.DefaultValue = CType(1, Integer)
            Me.columnfp_GTotal.DefaultValue = CType(0, Decimal)
            Me.columnfp_TAX.DefaultValue = CType(0, Decimal)
            Me.columnfp_ServiceFee.DefaultValue = CType(0, Decimal)
            Me.columnfp_ForeignGTotal.DefaultValue = CType(0, Decimal)
            Me.columnfp_curr_UniId_Foreign.DefaultValue = CType(1, Integer)
            Me.columnfp_Route.DefaultValue = CType("", String)
            Me.columnfp_Comment.DefaultValue = CType("", String)
            Me.columnfp_Segments.DefaultValue = CType(0, Integer)
            Me.columnfp_NotInvoice.DefaultValue = CType(False, Boolean)
            Me.columnfp_RecordLocator.DefaultValue = CType("", String)
            Me.columnfp_Reference.DefaultValue = CType("", String)
            Me.columnfp_LCC.DefaultValue = CType("", String)
            Me.columnfp_Way.DefaultValue = CType(False, Boolean)
            Me.columnfp_office_TechId.DefaultValue = CType(0, Integer)
            Me.columnfp_ElectronicTicket.DefaultValue = CType(False, Boolean)
            Me.columnfp_BookerName.DefaultValue = CType("", String)
            Me.columnfp_BookerZip.DefaultValue = CType("", String)
            Me.columnfp_BookerCity.DefaultValue = CType("", String)
            Me.columnfp_BookerAddress.DefaultValue = CType("", String)
            Me.columnfp_BookerPhone.DefaultValue = CType("", String)
            Me.columnfp_BookerCell.DefaultValue = CType("", String)
            Me.columnfp_BookerFax.DefaultValue = CType("", String)
            Me.columnfp_BookerEmail.DefaultValue = CType("", String)
            Me.columnfp_InvoiceName.DefaultValue = CType("", String)
            Me.columnfp_InvoiceZip.DefaultValue = CType("", String)
            Me.columnfp_InvoiceCity.DefaultValue = CType("", String)
            Me.columnfp_InvoiceAddress.DefaultValue = CType("", String)
            Me.columnfp_InvoicePhone.DefaultValue = CType("", String)
            Me.columnfp_InvoiceCell.DefaultValue = CType("", String)
            Me.columnfp_InvoiceFax.DefaultValue = CType("", String)
            Me.columnfp_InvoiceBill.DefaultValue = CType(False, Boolean)
            Me.columnselected.DefaultValue = CType(False, Boolean)
            Me.columninv_UniId.DefaultValue = CType(0, Integer)
            Me.columninv_Number.DefaultValue = CType("", String)
            Me.columnsupp_UniId.DefaultValue = CType(0, Integer)
            Me.columnsupp_Number.DefaultValue = CType("", String)
        End Sub

        ''' <summary>
        ''' Returns a detached row with the defaults above and the next auto-increment key, not yet
        ''' part of Rows. It must still be attached with Rows.Add before Find or the row events can
        ''' see it.
        ''' </summary>
        Public Function NewisvFapadTicketRow() As isvFapadTicketRow
            Return CType(Me.NewRow, isvFapadTicketRow)
        End Function

        ''' <summary>
        ''' DataTable calls this for every row it creates, whether through NewRow, loading or
        ''' merging. That makes every row in this table an isvFapadTicketRow, and each cast
        ''' elsewhere in the class depends on it.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New isvFapadTicketRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base class which row type to use when it builds arrays of rows for this table.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(isvFapadTicketRow)
        End Function

        ''' <summary>
        ''' The base handler runs first, so untyped RowChanged subscribers see the change before
        ''' typed ones. The cast cannot fail because NewRowFromBuilder creates every row in the
        ''' table.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' Forwards the same row and DataRowAction, such as Add, Change or Commit, wrapped in
            ' the typed event arguments.
            RaiseEvent isvFapadTicketRowChanged(Me, New isvFapadTicketRowChangeEvent(CType(e.Row, isvFapadTicketRow), e.Action))
        End Sub

        ''' <summary>
        ''' RowChanging fires before the change is committed. A handler of either the base event or
        ''' the typed event that throws aborts the add or edit that triggered it.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent isvFapadTicketRowChanging(Me, New isvFapadTicketRowChangeEvent(CType(e.Row, isvFapadTicketRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised after a row is marked Deleted. At that point its current values can no longer be
        ''' read through the typed properties.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent isvFapadTicketRowDeleted(Me, New isvFapadTicketRowChangeEvent(CType(e.Row, isvFapadTicketRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised before a row is marked Deleted. A handler that throws here stops the deletion,
        ''' and the row keeps its values.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent isvFapadTicketRowDeleting(Me, New isvFapadTicketRowChangeEvent(CType(e.Row, isvFapadTicketRow), e.Action))
        End Sub

        ''' <summary>
        ''' Rows.Remove takes the row out of the collection entirely instead of marking it Deleted.
        ''' The removal therefore leaves no deleted row behind to be accepted or sent back as a
        ''' delete. It throws if the row does not belong to this table.
        ''' </summary>
        Public Sub RemoveisvFapadTicketRow(ByVal row As isvFapadTicketRow)
            Me.Rows.Remove(row)
        End Sub

    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class isvFapadTicketRow
        Inherits DataRow

        ''' <summary>
        ''' Rows are created only through NewRowFromBuilder, so the owning table is always an
        ''' isvFapadTicketDataTable. Caching it here lets each property reach the typed column
        ''' fields without casting the table again.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableisvFapadTicket = CType(Me.Table, isvFapadTicketDataTable)
        End Sub

        ''' <summary>
        ''' Unlike the other properties, this getter has no DBNull handling because the column
        ''' disallows DBNull. Assigning through the setter fails once the row is attached, because
        ''' InitClass marks the column read-only.
        ''' </summary>
        Public Property fp_UniId() As Integer
            Get
                Return CType(Me(Me.tableisvFapadTicket.fp_UniIdColumn), Integer)
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableisvFapadTicket.fp_UniIdColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Converting DBNull to Boolean raises InvalidCastException, which is rethrown as
        ''' StrongTypingException with the original as inner exception. Callers reading a possibly
        ''' null column therefore need to catch that type, not InvalidCastException. New rows
        ''' default to True here, so the exception appears only after DBNull is stored explicitly.
        ''' </summary>
        Public Property fp_SysActive() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableisvFapadTicket.fp_SysActiveColumn), Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Boolean)
                ' Assigning through the indexer on an attached row raises RowChanging and
                ' RowChanged with action Change. The table forwards those to the typed events.
                Me(Me.tableisvFapadTicket.fp_SysActiveColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Defaults to 1 in new rows. It follows the same DBNull-to-StrongTypingException pattern
        ''' as fp_SysActive.
        ''' </summary>
        Public Property fp_paymode_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableisvFapadTicket.fp_paymode_UniIdColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableisvFapadTicket.fp_paymode_UniIdColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Converting DBNull to String in Visual Basic also throws InvalidCastException. A DBNull
        ''' fp_TrId therefore surfaces as StrongTypingException rather than as Nothing or an empty
        ''' string.
        ''' </summary>
        Public Property fp_TrId() As String
            Get
                Try
                    Return CType(Me(Me.tableisvFapadTicket.fp_TrIdColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableisvFapadTicket.fp_TrIdColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Reads and writes fp_Auth with the same DBNull guard. New rows start with an empty
        ''' string, not DBNull.
        ''' </summary>
        Public Property fp_Auth() As String
            Get
                Try
                    Return CType(Me(Me.tableisvFapadTicket.fp_AuthColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableisvFapadTicket.fp_AuthColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Same pattern for fp_Approve, whose default from InitClass is also an empty string.
        ''' </summary>
        Public Property fp_Approve() As String
            Get
                Try
                    Return CType(Me(Me.tableisvFapadTicket.fp_ApproveColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableisvFapadTicket.fp_ApproveColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Defaults to 0 in new rows, unlike fp_paymode_UniId and fp_curr_UniId, which default to
        ''' 1.
        ''' </summary>
        Public Property fp_airline_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableisvFapadTicket.fp_airline_UniIdColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableisvFapadTicket.fp_airline_UniIdColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' fp_BookDate has no default. Reading it on a row made by NewisvFapadTicketRow and never
        ''' assigned throws StrongTypingException. Rows built by AddisvFapadTicketRow always hold a
        ''' Date here, because the Date parameter cannot carry DBNull.
        ''' </summary>
        Public Property fp_BookDate() As Date
            Get
                Try
                    Return CType(Me(Me.tableisvFapadTicket.fp_BookDateColumn), Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Date)
                Me(Me.tableisvFapadTicket.fp_BookDateColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Defaults to 1 in new rows and is stored separately from fp_curr_UniId_Foreign. Nothing
        ''' in this class links the two currencies or converts between them.
        ''' </summary>
        Public Property fp_curr_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableisvFapadTicket.fp_curr_UniIdColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableisvFapadTicket.fp_curr_UniIdColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Decimal column defaulting to 0. This class never computes fp_GTotal from fp_TAX or
        ''' fp_ServiceFee, so the values hold whatever callers assign.
        ''' </summary>
        Public Property fp_GTotal() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableisvFapadTicket.fp_GTotalColumn), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableisvFapadTicket.fp_GTotalColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Same Decimal pattern as fp_GTotal, with a default of 0 and a DBNull read raising
        ''' StrongTypingException.
        ''' </summary>
        Public Property fp_TAX() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableisvFapadTicket.fp_TAXColumn), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableisvFapadTicket.fp_TAXColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' fp_ServiceFee is stored independently of fp_GTotal and fp_TAX. Setting it on an attached
        ''' row raises the row change events like any other column.
        ''' </summary>
        Public Property fp_ServiceFee() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableisvFapadTicket.fp_ServiceFeeColumn), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableisvFapadTicket.fp_ServiceFeeColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Holds the total in the currency chosen by fp_curr_UniId_Foreign, defaulting to 0.
        ''' Nothing in this class derives it from fp_GTotal.
        ''' </summary>
        Public Property fp_ForeignGTotal() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableisvFapadTicket.fp_ForeignGTotalColumn), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableisvFapadTicket.fp_ForeignGTotalColumn) = Value
            End Set
        End Property

    End Class

End Class
