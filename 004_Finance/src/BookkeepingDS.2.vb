' Defines the invoice table's schema and typed access inside BookkeepingDS, plus the row type that
' reads and writes its fields. InitClass builds the columns in a fixed order and sets the key
' constraints. InitVars re-reads the same columns by name into fields, so the column properties
' used by istInvoiceRow point at this table's columns; Clone relies on this. Rows come from
' NewRow, which the table routes to NewRowFromBuilder so that each row is an istInvoiceRow, and
' each row caches its table to reach those column properties. Row events from DataTable are raised
' again as typed events after the base handlers run.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data


Partial Public Class BookkeepingDS
    Inherits DataSet
	
	Partial Public Class istInvoiceDataTable
		Inherits DataTable
		Implements System.Collections.IEnumerable
		
		''' <summary>
		''' Rows and code in the same assembly use these Friend accessors to index by DataColumn
		''' object instead of by name, which skips a name lookup on each access. Each one returns
		''' the field that InitClass or InitVars last assigned, so it is Nothing until one of them
		''' has run.
		''' </summary>
		Friend ReadOnly Property inv_GeneratedColumn() As DataColumn
			Get
				Return Me.columninv_Generated
			End Get
		End Property
		
		''' <summary>
		''' inv_ReportFile is a String column, while inv_Report further down holds raw bytes;
		''' nothing in this table links the two.
		''' </summary>
		Friend ReadOnly Property inv_ReportFileColumn() As DataColumn
			Get
				Return Me.columninv_ReportFile
			End Get
		End Property
		
		Friend ReadOnly Property inv_PremiumColumn() As DataColumn
			Get
				Return Me.columninv_Premium
			End Get
		End Property
		
		Friend ReadOnly Property inv_lang_UniIdColumn() As DataColumn
			Get
				Return Me.columninv_lang_UniId
			End Get
		End Property
		
		''' <summary>
		''' inv_client_UniId_Agent is a second Integer client reference next to inv_client_UniId,
		''' and no relation or constraint here ties the two together.
		''' </summary>
		Friend ReadOnly Property inv_client_UniId_AgentColumn() As DataColumn
			Get
				Return Me.columninv_client_UniId_Agent
			End Get
		End Property
		
		''' <summary>
		''' inv_VATClosed and inv_VATDate are independent Boolean and Date columns; no rule here
		''' requires a date when the flag is set.
		''' </summary>
		Friend ReadOnly Property inv_VATClosedColumn() As DataColumn
			Get
				Return Me.columninv_VATClosed
			End Get
		End Property
		
		Friend ReadOnly Property inv_VATDateColumn() As DataColumn
			Get
				Return Me.columninv_VATDate
			End Get
		End Property
		
		Friend ReadOnly Property inv_ReservationNumberColumn() As DataColumn
			Get
				Return Me.columninv_ReservationNumber
			End Get
		End Property
		
		Friend ReadOnly Property inv_PremiumInvoiceReceivedColumn() As DataColumn
			Get
				Return Me.columninv_PremiumInvoiceReceived
			End Get
		End Property
		
		Friend ReadOnly Property inv_ReportColumn() As DataColumn
			Get
				Return Me.columninv_Report
			End Get
		End Property
		
		''' <summary>
		''' inv_ts is read-only once a row belongs to the table, so any value for it has to be
		''' supplied while the row is still detached, as AddistInvoiceRow does.
		''' </summary>
		Friend ReadOnly Property inv_tsColumn() As DataColumn
			Get
				Return Me.columninv_ts
			End Get
		End Property
		
		''' <summary>
		''' Rows(index) throws IndexOutOfRangeException outside 0 to Count-1. The cast holds because
		''' every row this table creates comes from NewRowFromBuilder.
		''' </summary>
		Default Public ReadOnly Property Item(ByVal index As Integer) As istInvoiceRow
			Get
				Return CType(Me.Rows(index),istInvoiceRow)
			End Get
		End Property
		
		''' <summary>
		''' The row must come from this table's NewRow or NewistInvoiceRow and must not already be
		''' in a table; DataRowCollection.Add throws ArgumentException otherwise. Adding fires the
		''' changing and changed overrides below.
		''' </summary>
		Public Overloads Sub AddistInvoiceRow(ByVal row As istInvoiceRow)
			Me.Rows.Add(row)
		End Sub
		
		Public Overloads Function AddistInvoiceRow( _
					ByVal inv_invtype_UniId As Integer,  _
					ByVal inv_paymode_UniId As Integer,  _
					ByVal inv_curr_UniId As Integer,  _
					ByVal inv_office_UniId As Integer,  _
					ByVal inv_center_UniId As Integer,  _
					ByVal inv_user_UniId As Integer,  _
					ByVal inv_client_UniId As Integer,  _
					ByVal inv_res_TechId As Integer,  _
					ByVal inv_inv_UniId_Storno As Integer,  _
					ByVal inv_inv_UniId_Correction As Integer,  _
					ByVal inv_inv_UniId_Advance As Integer,  _
					ByVal inv_country_UniId As Integer,  _
					ByVal inv_Number As String,  _
					ByVal inv_Name As String,  _
					ByVal inv_PostCode As String,  _
					ByVal inv_City As String,  _
					ByVal inv_Address As String,  _
					ByVal inv_MakeOutDate As Date,  _
					ByVal inv_FulFilmentDate As Date,  _
					ByVal inv_DeadlineDate As Date,  _
					ByVal inv_PaymentDate As Date,  _
					ByVal inv_TripDateFrom As Date,  _
					ByVal inv_TripDateTo As Date,  _
					ByVal inv_Price As Decimal,  _
					ByVal inv_PriceHUF As Decimal,  _
					ByVal inv_CurrRateFulFill As Decimal,  _
					ByVal inv_CurrRatePayment As Decimal,  _
					ByVal inv_CommentHeader As String,  _
					ByVal inv_CommentFooter As String,  _
					ByVal inv_Printed As Boolean,  _
					ByVal inv_PrintCount As Integer,  _
					ByVal inv_Package As Boolean,  _
					ByVal inv_StornoDate As Date,  _
					ByVal inv_Delivered As Boolean,  _
					ByVal inv_DeliveredDate As Date,  _
					ByVal inv_ContractPrice As Decimal,  _
					ByVal inv_PositionNumber As String,  _
					ByVal inv_Generated As Boolean,  _
					ByVal inv_ReportFile As String,  _
					ByVal inv_Premium As Boolean,  _
					ByVal inv_lang_UniId As Integer,  _
					ByVal inv_client_UniId_Agent As Integer,  _
					ByVal inv_VATClosed As Boolean,  _
					ByVal inv_VATDate As Date,  _
					ByVal inv_ReservationNumber As String,  _
					ByVal inv_PremiumInvoiceReceived As Boolean,  _
					ByVal inv_Report() As Byte,  _
					ByVal inv_ts() As Byte) As istInvoiceRow
			' NewRow goes through NewRowFromBuilder, so the cast to istInvoiceRow succeeds. The
			' row stays detached until the Add below, which is why read-only columns can still be
			' filled here.
			Dim rowistInvoiceRow As istInvoiceRow = CType(Me.NewRow,istInvoiceRow)
			' Array positions must match the Columns.Add order in InitClass: index 0 is inv_UniId,
			' index 1 is inv_invtype_UniId, and the last is inv_ts. Nothing at index 0 leaves
			' inv_UniId to the auto-increment mechanism instead of writing a value. The Integer,
			' Date, Decimal and Boolean parameters are value types, so this overload cannot store
			' DBNull in those columns.
			rowistInvoiceRow.ItemArray = New Object() {Nothing, inv_invtype_UniId, inv_paymode_UniId, inv_curr_UniId, inv_office_UniId, inv_center_UniId, inv_user_UniId, inv_client_UniId, inv_res_TechId, inv_inv_UniId_Storno, inv_inv_UniId_Correction, inv_inv_UniId_Advance, inv_country_UniId, inv_Number, inv_Name, inv_PostCode, inv_City, inv_Address, inv_MakeOutDate, inv_FulFilmentDate, inv_DeadlineDate, inv_PaymentDate, inv_TripDateFrom, inv_TripDateTo, inv_Price, inv_PriceHUF, inv_CurrRateFulFill, inv_CurrRatePayment, inv_CommentHeader, inv_CommentFooter, inv_Printed, inv_PrintCount, inv_Package, inv_StornoDate, inv_Delivered, inv_DeliveredDate, inv_ContractPrice, inv_PositionNumber, inv_Generated, inv_ReportFile, inv_Premium, inv_lang_UniId, inv_client_UniId_Agent, inv_VATClosed, inv_VATDate, inv_ReservationNumber, inv_PremiumInvoiceReceived, inv_Report, inv_ts}
			' Constraint checks and the RowChanging/RowChanged events happen here. If a check
			' throws, the row is not added and is not returned.
			Me.Rows.Add(rowistInvoiceRow)
			Return rowistInvoiceRow
		End Function
		
		''' <summary>
		''' Enumerates the underlying Rows collection, so items come back as Object. Rows in the
		''' Deleted state are still yielded until AcceptChanges, and reading their fields throws
		''' DeletedRowInaccessibleException.
		''' </summary>
		Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
			Return Me.Rows.GetEnumerator
		End Function
		
		''' <summary>
		''' The base Clone copies the schema but not the data onto an instance made by
		''' CreateInstance. InitVars then binds that instance's fields to its own copied columns, so
		''' typed access on the clone reads the clone's columns and not the source table's.
		''' </summary>
		Public Overrides Function Clone() As DataTable
			Dim cln As istInvoiceDataTable = CType(MyBase.Clone,istInvoiceDataTable)
			cln.InitVars
			Return cln
		End Function
		
		''' <summary>
		''' The base Clone and Copy call this to get an instance of the derived type. Without it
		''' they would return a plain DataTable, and the cast in Clone would fail.
		''' </summary>
		Protected Overrides Function CreateInstance() As DataTable
			Return New istInvoiceDataTable
		End Function
		
		''' <summary>
		''' Each lookup is by column name. DataColumnCollection returns Nothing for an unknown name,
		''' so a renamed or missing column leaves its field Nothing and fails later on row access
		''' rather than here.
		''' </summary>
		Friend Sub InitVars()
			Me.columninv_UniId = MyBase.Columns("inv_UniId")
			Me.columninv_invtype_UniId = MyBase.Columns("inv_invtype_UniId")
			Me.columninv_paymode_UniId = MyBase.Columns("inv_paymode_UniId")
			Me.columninv_curr_UniId = MyBase.Columns("inv_curr_UniId")
			Me.columninv_office_UniId = MyBase.Columns("inv_office_UniId")
			Me.columninv_center_UniId = MyBase.Columns("inv_center_UniId")
			Me.columninv_user_UniId = MyBase.Columns("inv_user_UniId")
			Me.columninv_client_UniId = MyBase.Columns("inv_client_UniId")
			Me.columninv_res_TechId = MyBase.Columns("inv_res_TechId")
			Me.columninv_inv_UniId_Storno = MyBase.Columns("inv_inv_UniId_Storno")
			Me.columninv_inv_UniId_Correction = MyBase.Columns("inv_inv_UniId_Correction")
			Me.columninv_inv_UniId_Advance = MyBase.Columns("inv_inv_UniId_Advance")
			Me.columninv_country_UniId = MyBase.Columns("inv_country_UniId")
			Me.columninv_Number = MyBase.Columns("inv_Number")
			Me.columninv_Name = MyBase.Columns("inv_Name")
			Me.columninv_PostCode = MyBase.Columns("inv_PostCode")
			Me.columninv_City = MyBase.Columns("inv_City")
			Me.columninv_Address = MyBase.Columns("inv_Address")
			Me.columninv_MakeOutDate = MyBase.Columns("inv_MakeOutDate")
			Me.columninv_FulFilmentDate = MyBase.Columns("inv_FulFilmentDate")
			Me.columninv_DeadlineDate = MyBase.Columns("inv_DeadlineDate")
			Me.columninv_PaymentDate = MyBase.Columns("inv_PaymentDate")
			Me.columninv_TripDateFrom = MyBase.Columns("inv_TripDateFrom")
			Me.columninv_TripDateTo = MyBase.Columns("inv_TripDateTo")
			Me.columninv_Price = MyBase.Columns("inv_Price")
			Me.columninv_PriceHUF = MyBase.Columns("inv_PriceHUF")
			Me.columninv_CurrRateFulFill = MyBase.Columns("inv_CurrRateFulFill")
			Me.columninv_CurrRatePayment = MyBase.Columns("inv_CurrRatePayment")
			Me.columninv_CommentHeader = MyBase.Columns("inv_CommentHeader")
			Me.columninv_CommentFooter = MyBase.Columns("inv_CommentFooter")
			Me.columninv_Printed = MyBase.Columns("inv_Printed")
			Me.columninv_PrintCount = MyBase.Columns("inv_PrintCount")
			Me.columninv_Package = MyBase.Columns("inv_Package")
			Me.columninv_StornoDate = MyBase.Columns("inv_StornoDate")
			Me.columninv_Delivered = MyBase.Columns("inv_Delivered")
			Me.columninv_DeliveredDate = MyBase.Columns("inv_DeliveredDate")
			Me.columninv_ContractPrice = MyBase.Columns("inv_ContractPrice")
			Me.columninv_PositionNumber = MyBase.Columns("inv_PositionNumber")
			Me.columninv_Generated = MyBase.Columns("inv_Generated")
			Me.columninv_ReportFile = MyBase.Columns("inv_ReportFile")
			Me.columninv_Premium = MyBase.Columns("inv_Premium")
			Me.columninv_lang_UniId = MyBase.Columns("inv_lang_UniId")
			Me.columninv_client_UniId_Agent = MyBase.Columns("inv_client_UniId_Agent")
			Me.columninv_VATClosed = MyBase.Columns("inv_VATClosed")
			Me.columninv_VATDate = MyBase.Columns("inv_VATDate")
			Me.columninv_ReservationNumber = MyBase.Columns("inv_ReservationNumber")
			Me.columninv_PremiumInvoiceReceived = MyBase.Columns("inv_PremiumInvoiceReceived")
			Me.columninv_Report = MyBase.Columns("inv_Report")
			Me.columninv_ts = MyBase.Columns("inv_ts")
		End Sub
		
		''' <summary>
		''' Creates every column and adds it in a fixed order, which sets each column's ordinal.
		''' That order is what AddistInvoiceRow's ItemArray relies on. Reordering these calls means
		''' reordering that array too.
		''' </summary>
		Private Sub InitClass()
			' MappingType.Element makes each column serialize as a child element in DataSet XML.
			' The Nothing argument means the column has no expression and holds stored values.
			Me.columninv_UniId = New DataColumn("inv_UniId", GetType(Integer), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columninv_UniId)
			Me.columninv_invtype_UniId = New DataColumn("inv_invtype_UniId", GetType(Integer), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columninv_invtype_UniId)
			Me.columninv_paymode_UniId = New DataColumn("inv_paymode_UniId", GetType(Integer), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columninv_paymode_UniId)
			Me.columninv_curr_UniId = New DataColumn("inv_curr_UniId", GetType(Integer), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columninv_curr_UniId)
			Me.columninv_office_UniId = New DataColumn("inv_office_UniId", GetType(Integer), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columninv_office_UniId)
			Me.columninv_center_UniId = New DataColumn("inv_center_UniId", GetType(Integer), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columninv_center_UniId)
			Me.columninv_user_UniId = New DataColumn("inv_user_UniId", GetType(Integer), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columninv_user_UniId)
			Me.columninv_client_UniId = New DataColumn("inv_client_UniId", GetType(Integer), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columninv_client_UniId)
			Me.columninv_res_TechId = New DataColumn("inv_res_TechId", GetType(Integer), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columninv_res_TechId)
			Me.columninv_inv_UniId_Storno = New DataColumn("inv_inv_UniId_Storno", GetType(Integer), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columninv_inv_UniId_Storno)
			Me.columninv_inv_UniId_Correction = New DataColumn("inv_inv_UniId_Correction", GetType(Integer), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columninv_inv_UniId_Correction)
			Me.columninv_inv_UniId_Advance = New DataColumn("inv_inv_UniId_Advance", GetType(Integer), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columninv_inv_UniId_Advance)
			Me.columninv_country_UniId = New DataColumn("inv_country_UniId", GetType(Integer), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columninv_country_UniId)
			' No MaxLength is set on the String columns, so the table itself accepts text of any
			' length.
			Me.columninv_Number = New DataColumn("inv_Number", GetType(String), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columninv_Number)
			Me.columninv_Name = New DataColumn("inv_Name", GetType(String), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columninv_Name)
			Me.columninv_PostCode = New DataColumn("inv_PostCode", GetType(String), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columninv_PostCode)
			Me.columninv_City = New DataColumn("inv_City", GetType(String), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columninv_City)
			Me.columninv_Address = New DataColumn("inv_Address", GetType(String), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columninv_Address)
			' The Date columns allow DBNull, since only inv_UniId has AllowDBNull turned off
			' below.
			Me.columninv_MakeOutDate = New DataColumn("inv_MakeOutDate", GetType(Date), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columninv_MakeOutDate)
			Me.columninv_FulFilmentDate = New DataColumn("inv_FulFilmentDate", GetType(Date), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columninv_FulFilmentDate)
			Me.columninv_DeadlineDate = New DataColumn("inv_DeadlineDate", GetType(Date), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columninv_DeadlineDate)
			Me.columninv_PaymentDate = New DataColumn("inv_PaymentDate", GetType(Date), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columninv_PaymentDate)
			Me.columninv_TripDateFrom = New DataColumn("inv_TripDateFrom", GetType(Date), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columninv_TripDateFrom)
			Me.columninv_TripDateTo = New DataColumn("inv_TripDateTo", GetType(Date), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columninv_TripDateTo)
			' inv_Price and inv_PriceHUF are separate Decimal columns. Nothing here computes one
			' from the other or from the currency rate columns.
			Me.columninv_Price = New DataColumn("inv_Price", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columninv_Price)
			Me.columninv_PriceHUF = New DataColumn("inv_PriceHUF", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columninv_PriceHUF)
			Me.columninv_CurrRateFulFill = New DataColumn("inv_CurrRateFulFill", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columninv_CurrRateFulFill)
			Me.columninv_CurrRatePayment = New DataColumn("inv_CurrRatePayment", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columninv_CurrRatePayment)
			Me.columninv_CommentHeader = New DataColumn("inv_CommentHeader", GetType(String), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columninv_CommentHeader)
			Me.columninv_CommentFooter = New DataColumn("inv_CommentFooter", GetType(String), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columninv_CommentFooter)
			Me.columninv_Printed = New DataColumn("inv_Printed", GetType(Boolean), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columninv_Printed)
			Me.columninv_PrintCount = New DataColumn("inv_PrintCount", GetType(Integer), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columninv_PrintCount)
			Me.columninv_Package = New DataColumn("inv_Package", GetType(Boolean), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columninv_Package)
			Me.columninv_StornoDate = New DataColumn("inv_StornoDate", GetType(Date), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columninv_StornoDate)
			Me.columninv_Delivered = New DataColumn("inv_Delivered", GetType(Boolean), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columninv_Delivered)
			Me.columninv_DeliveredDate = New DataColumn("inv_DeliveredDate", GetType(Date), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columninv_DeliveredDate)
			Me.columninv_ContractPrice = New DataColumn("inv_ContractPrice", GetType(Decimal), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columninv_ContractPrice)
			Me.columninv_PositionNumber = New DataColumn("inv_PositionNumber", GetType(String), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columninv_PositionNumber)
			Me.columninv_Generated = New DataColumn("inv_Generated", GetType(Boolean), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columninv_Generated)
			Me.columninv_ReportFile = New DataColumn("inv_ReportFile", GetType(String), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columninv_ReportFile)
			Me.columninv_Premium = New DataColumn("inv_Premium", GetType(Boolean), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columninv_Premium)
			Me.columninv_lang_UniId = New DataColumn("inv_lang_UniId", GetType(Integer), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columninv_lang_UniId)
			Me.columninv_client_UniId_Agent = New DataColumn("inv_client_UniId_Agent", GetType(Integer), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columninv_client_UniId_Agent)
			Me.columninv_VATClosed = New DataColumn("inv_VATClosed", GetType(Boolean), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columninv_VATClosed)
			Me.columninv_VATDate = New DataColumn("inv_VATDate", GetType(Date), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columninv_VATDate)
			Me.columninv_ReservationNumber = New DataColumn("inv_ReservationNumber", GetType(String), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columninv_ReservationNumber)
			Me.columninv_PremiumInvoiceReceived = New DataColumn("inv_PremiumInvoiceReceived", GetType(Boolean), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columninv_PremiumInvoiceReceived)
			' Both Byte() columns store the array object as given. DataSet compares such values by
			' reference, so equal contents do not count as equal values.
			Me.columninv_Report = New DataColumn("inv_Report", GetType(Byte()), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columninv_Report)
			Me.columninv_ts = New DataColumn("inv_ts", GetType(Byte()), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columninv_ts)
			' These settings come after all the Add calls, but they apply before any row exists.
			' With the DataColumn defaults of seed 0 and step 1, the first three rows get 0, 1 and
			' 2.
			Me.columninv_UniId.AutoIncrement = true
			' inv_UniId can never be DBNull, which is why its row getter below has no DBNull
			' handling.
			Me.columninv_UniId.AllowDBNull = false
			' Once a row is in the table, assigning inv_UniId throws ReadOnlyException. The
			' auto-increment value is the only source of the key after that point.
			Me.columninv_UniId.ReadOnly = true
			' inv_ts gets the same read-only rule but no auto-increment, so it keeps whatever
			' bytes it had when the row was added.
			Me.columninv_ts.ReadOnly = true
		End Sub
		
		''' <summary>
		''' Returns a detached row that is not yet counted in Rows. Its nullable columns start as
		''' DBNull, so their typed getters throw until values are set. It becomes part of the table
		''' only through AddistInvoiceRow(row).
		''' </summary>
		Public Function NewistInvoiceRow() As istInvoiceRow
			Return CType(Me.NewRow,istInvoiceRow)
		End Function
		
		''' <summary>
		''' DataTable calls this for every new row. Returning istInvoiceRow here is what makes the
		''' casts in Item, NewistInvoiceRow and the event overrides valid.
		''' </summary>
		Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
			Return New istInvoiceRow(builder)
		End Function
		
		''' <summary>
		''' Tells DataTable which row class to use when it builds arrays of rows, for example from
		''' Select, so those arrays hold istInvoiceRow elements.
		''' </summary>
		Protected Overrides Function GetRowType() As System.Type
			Return GetType(istInvoiceRow)
		End Function
		
		''' <summary>
		''' The base call runs first, so handlers of the standard RowChanged event see the change
		''' before the typed istInvoiceRowChanged handlers. The same base-then-typed order holds in
		''' the three overrides below.
		''' </summary>
		Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
			MyBase.OnRowChanged(e)
			RaiseEvent istInvoiceRowChanged(Me, New istInvoiceRowChangeEvent(CType(e.Row,istInvoiceRow), e.Action))
		End Sub
		
		''' <summary>
		''' Fires before the change is committed to the row. An exception thrown by a handler of
		''' either event stops the change.
		''' </summary>
		Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
			MyBase.OnRowChanging(e)
			RaiseEvent istInvoiceRowChanging(Me, New istInvoiceRowChangeEvent(CType(e.Row,istInvoiceRow), e.Action))
		End Sub
		
		''' <summary>
		''' At this point the row is in the Deleted state. Typed handlers can still inspect the row
		''' object, but reading its current field values throws.
		''' </summary>
		Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
			MyBase.OnRowDeleted(e)
			RaiseEvent istInvoiceRowDeleted(Me, New istInvoiceRowChangeEvent(CType(e.Row,istInvoiceRow), e.Action))
		End Sub
		
		''' <summary>
		''' Fires before deletion, while the row's values can still be read through the typed
		''' properties.
		''' </summary>
		Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
			MyBase.OnRowDeleting(e)
			RaiseEvent istInvoiceRowDeleting(Me, New istInvoiceRowChangeEvent(CType(e.Row,istInvoiceRow), e.Action))
		End Sub
		
		''' <summary>
		''' DataRowCollection.Remove takes the row out of the table right away instead of marking it
		''' Deleted. No deletion remains recorded for the row afterwards.
		''' </summary>
		Public Sub RemoveistInvoiceRow(ByVal row As istInvoiceRow)
			Me.Rows.Remove(row)
		End Sub
	End Class
	
	<System.Diagnostics.DebuggerStepThrough()>  _
	Partial Public Class istInvoiceRow
		Inherits DataRow
		
		''' <summary>
		''' Cached at construction so each property can reach the column accessors without casting
		''' Me.Table on every call.
		''' </summary>
		Private tableistInvoice As istInvoiceDataTable
		
		Friend Sub New(ByVal rb As DataRowBuilder)
			MyBase.New(rb)
			' Me.Table is already set by the builder passed to MyBase.New, so the cast is valid
			' here. Every row this table creates is built this way.
			Me.tableistInvoice = CType(Me.Table,istInvoiceDataTable)
		End Sub
		
		''' <summary>
		''' No DBNull handling is needed because InitClass forbids DBNull in this column. The setter
		''' throws ReadOnlyException for rows already in the table.
		''' </summary>
		Public Property inv_UniId() As Integer
			Get
				Return CType(Me(Me.tableistInvoice.inv_UniIdColumn),Integer)
			End Get
			Set
				Me(Me.tableistInvoice.inv_UniIdColumn) = value
			End Set
		End Property
		
		Public Property inv_invtype_UniId() As Integer
			Get
				' Casting DBNull to Integer throws InvalidCastException. That is the only failure
				' this Try expects.
				Try 
					Return CType(Me(Me.tableistInvoice.inv_invtype_UniIdColumn),Integer)
				Catch e As InvalidCastException
					' The cast failure becomes StrongTypingException with the original as inner
					' exception, so callers get one exception type for a null field. Any column
					' that may be DBNull needs a null check before this getter is read.
					Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
				End Try
			End Get
			Set
				' Only an Integer can be assigned through this setter, so it cannot put DBNull
				' back into the column.
				Me(Me.tableistInvoice.inv_invtype_UniIdColumn) = value
			End Set
		End Property
		
		Public Property inv_paymode_UniId() As Integer
			Get
				Try 
					Return CType(Me(Me.tableistInvoice.inv_paymode_UniIdColumn),Integer)
				Catch e As InvalidCastException
					Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
				End Try
			End Get
			Set
				Me(Me.tableistInvoice.inv_paymode_UniIdColumn) = value
			End Set
		End Property
		
		Public Property inv_curr_UniId() As Integer
			Get
				Try 
					Return CType(Me(Me.tableistInvoice.inv_curr_UniIdColumn),Integer)
				Catch e As InvalidCastException
					Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
				End Try
			End Get
			Set
				Me(Me.tableistInvoice.inv_curr_UniIdColumn) = value
			End Set
		End Property
		
		Public Property inv_office_UniId() As Integer
			Get
				Try 
					Return CType(Me(Me.tableistInvoice.inv_office_UniIdColumn),Integer)
				Catch e As InvalidCastException
					Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
				End Try
			End Get
			Set
				Me(Me.tableistInvoice.inv_office_UniIdColumn) = value
			End Set
		End Property
		
		Public Property inv_center_UniId() As Integer
			Get
				Try 
					Return CType(Me(Me.tableistInvoice.inv_center_UniIdColumn),Integer)
				Catch e As InvalidCastException
					Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
				End Try
			End Get
			Set
				Me(Me.tableistInvoice.inv_center_UniIdColumn) = value
			End Set
		End Property
		
		Public Property inv_user_UniId() As Integer
			Get
				Try 
					Return CType(Me(Me.tableistInvoice.inv_user_UniIdColumn),Integer)
				Catch e As InvalidCastException
					Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
				End Try
			End Get
			Set
				Me(Me.tableistInvoice.inv_user_UniIdColumn) = value
			End Set
		End Property
		
		Public Property inv_client_UniId() As Integer
			Get
				Try 
					' This getter throws when inv_client_UniId is DBNull, which is the default for
					' a row from NewistInvoiceRow that was never assigned.
					Return CType(Me(Me.tableistInvoice.inv_client_UniIdColumn),Integer)
				Catch e As InvalidCastException
					Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
				End Try
			End Get
			Set
				Me(Me.tableistInvoice.inv_client_UniIdColumn) = value
			End Set
		End Property
		
		Public Property inv_res_TechId() As Integer
			Get
				Try 
					Return CType(Me(Me.tableistInvoice.inv_res_TechIdColumn),Integer)
				Catch e As InvalidCastException
					Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
				End Try
			End Get
			Set
				Me(Me.tableistInvoice.inv_res_TechIdColumn) = value
			End Set
		End Property
		
		Public Property inv_inv_UniId_Storno() As Integer
			Get
				Try 
					' inv_inv_UniId_Storno holds an Integer like the other references. Nothing
					' here checks that the value matches an existing inv_UniId.
					Return CType(Me(Me.tableistInvoice.inv_inv_UniId_StornoColumn),Integer)
				Catch e As InvalidCastException
					Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
				End Try
			End Get
			Set
				Me(Me.tableistInvoice.inv_inv_UniId_StornoColumn) = value
			End Set
		End Property
		
		Public Property inv_inv_UniId_Correction() As Integer
			Get
				Try 
					Return CType(Me(Me.tableistInvoice.inv_inv_UniId_CorrectionColumn),Integer)
				Catch e As InvalidCastException
					Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
				End Try
			End Get
			Set
				Me(Me.tableistInvoice.inv_inv_UniId_CorrectionColumn) = value
			End Set
		End Property
		
		Public Property inv_inv_UniId_Advance() As Integer
			Get
				Try 
					Return CType(Me(Me.tableistInvoice.inv_inv_UniId_AdvanceColumn),Integer)
				Catch e As InvalidCastException
					Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
				End Try
			End Get
			Set
				Me(Me.tableistInvoice.inv_inv_UniId_AdvanceColumn) = value
			End Set
		End Property
		
		Public Property inv_country_UniId() As Integer
			Get
				Try 
					Return CType(Me(Me.tableistInvoice.inv_country_UniIdColumn),Integer)
				Catch e As InvalidCastException
					Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
				End Try
			End Get
			Set
				Me(Me.tableistInvoice.inv_country_UniIdColumn) = value
			End Set
		End Property
		
		Public Property inv_Number() As String
			Get
				Try 
					' The String getters follow the same rule: a DBNull value fails the cast and
					' surfaces as StrongTypingException, not as Nothing or an empty string.
					Return CType(Me(Me.tableistInvoice.inv_NumberColumn),String)
				Catch e As InvalidCastException
					Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
				End Try
			End Get
			Set
				' The value goes through the DataRow indexer, so the column's type checks and the
				' row change events apply as with any other field.
				Me(Me.tableistInvoice.inv_NumberColumn) = value
			End Set
		End Property
		
		Public Property inv_Name() As String
			Get
				Try 
					Return CType(Me(Me.tableistInvoice.inv_NameColumn),String)
				Catch e As InvalidCastException
					Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
				End Try
			End Get
			Set
				Me(Me.tableistInvoice.inv_NameColumn) = value
			End Set
		End Property
		
		Public Property inv_PostCode() As String
			Get
				Try 
					Return CType(Me(Me.tableistInvoice.inv_PostCodeColumn),String)
				Catch e As InvalidCastException
					Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
				End Try
			End Get
			Set
				Me(Me.tableistInvoice.inv_PostCodeColumn) = value
			End Set
		End Property
		
	End Class
	
End Class
