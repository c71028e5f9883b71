' Holds one flat record per program service inside a typed DataSet: 74 typed columns that put
' service, price, rule, accommodation, room type, unit type, supply and client fields side by side
' in one row. InitClass builds the columns in a fixed order and caches each DataColumn in a field.
' AddistProgramServiceRow fills a new row by position, so its parameter order must match that
' column order. Rows are created through NewRowFromBuilder as istProgramServiceRow, and their
' properties read through the cached columns. The base table's row events are passed on as typed
' events that carry the row already cast.
Option Strict Off
Option Explicit On

Partial Public Class ReservationDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class istProgramServiceDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Builds, fills and attaches a row in one call and returns it. Each of the 74 arguments
        ''' goes to the column at the same position that InitClass adds, so the order here carries
        ''' meaning. To add or move a column, change InitClass, this parameter list and the array
        ''' below together. Every argument except the String ones is a value type, so this path
        ''' cannot store DBNull in those columns. Callers that need a null Integer, Date or Boolean
        ''' must use NewistProgramServiceRow and set fields one by one.
        ''' </summary>
        Public Function AddistProgramServiceRow( _
                    ByVal progserv_UniId As Integer,  _
                    ByVal progserv_Name As String,  _
                    ByVal progserv_client_TechId As Integer,  _
                    ByVal progserv_transgroup_UniId As Integer,  _
                    ByVal progserv_Required As Boolean,  _
                    ByVal progserv_realizeservice_TechId As Integer,  _
                    ByVal progserv_Group As String,  _
                    ByVal progserv_SubGroup As String,  _
                    ByVal progserv_NonGroup As String,  _
                    ByVal progserv_Invoiceable As Boolean,  _
                    ByVal progserv_supply_UniId As Integer,  _
                    ByVal progserv_headcount_UniId As Integer,  _
                    ByVal progserv_Insured As Boolean,  _
                    ByVal servprice_DateFrom As Date,  _
                    ByVal servprice_DateTo As Date,  _
                    ByVal servprice_brokzonename_UniId As Integer,  _
                    ByVal servprice_brokerage As Integer,  _
                    ByVal servprice_brokeragepercentbit As Integer,  _
                    ByVal servprice_brokeragepercent As Integer,  _
                    ByVal servprice_SupplyPrice As Decimal,  _
                    ByVal servprice_UniId As Integer,  _
                    ByVal servprice_PricePercentBit As Boolean,  _
                    ByVal servprice_PricePercent As Decimal,  _
                    ByVal servprice_PriceGross As Decimal,  _
                    ByVal servprice_Monday As Boolean,  _
                    ByVal servprice_Tuesday As Boolean,  _
                    ByVal servprice_Wednesday As Boolean,  _
                    ByVal servprice_Thursday As Boolean,  _
                    ByVal servprice_Friday As Boolean,  _
                    ByVal servprice_Saturday As Boolean,  _
                    ByVal servprice_Sunday As Boolean,  _
                    ByVal servprice_Margin As Decimal,  _
                    ByVal servprice_PriceVAT As Decimal,  _
                    ByVal servprice_ExtensionFrom As Integer,  _
                    ByVal servprice_ExtensionTo As Integer,  _
                    ByVal servprice_pricecurr_UniId As Integer,  _
                    ByVal servrule_UniId As Integer,  _
                    ByVal servrule_Name As String,  _
                    ByVal servrule_MainBed As Boolean,  _
                    ByVal servrule_ExtraBed As Boolean,  _
                    ByVal servrule_servruletype_UniId As Integer,  _
                    ByVal servrule_Day As Boolean,  _
                    ByVal servrule_WeekDays As Boolean,  _
                    ByVal servrule_Other As Boolean,  _
                    ByVal servrule_AdultNumber As Integer,  _
                    ByVal servrule_ChildNumber As Integer,  _
                    ByVal servrule_ChildCounter As Integer,  _
                    ByVal servrule_EachBedWithParent As Boolean,  _
                    ByVal accom_UniId As Integer,  _
                    ByVal accom_Name As String,  _
                    ByVal accom_Code As String,  _
                    ByVal accomroomtype_UniId As Integer,  _
                    ByVal accomroomtype_Bed As Integer,  _
                    ByVal accomroomtype_ExtraBed As Integer,  _
                    ByVal accomroomtype_DateHandler As Boolean,  _
                    ByVal transgroup_Name As String,  _
                    ByVal accomcont_Free As String,  _
                    ByVal headcount_Free As String,  _
                    ByVal headcont_UniId As Integer,  _
                    ByVal unittype_UniId As Integer,  _
                    ByVal unittype_Name As String,  _
                    ByVal unittype_Night As Boolean,  _
                    ByVal unittype_Unit As Boolean,  _
                    ByVal unittype_Day As Boolean,  _
                    ByVal unittype_Trip As Boolean,  _
                    ByVal unittype_Person As Boolean,  _
                    ByVal supply_Name As String,  _
                    ByVal roomtype_Name As String,  _
                    ByVal client_Name As String,  _
                    ByVal SumPrice As Integer,  _
                    ByVal Amount As Integer,  _
                    ByVal Selected As Boolean,  _
                    ByVal servprice_supplycurr_UniId As Integer,  _
                    ByVal realservtype_UniId As Integer) As istProgramServiceRow
            ' NewRow reaches NewRowFromBuilder below, which always builds an istProgramServiceRow,
            ' so this cast cannot fail for a row of this table. The row is still detached here, so
            ' no change events fire while it is being filled.
            Dim rowistProgramServiceRow As istProgramServiceRow = CType(Me.NewRow, istProgramServiceRow)
            ' The array is in the same order as the parameters and as the columns added by
            ' InitClass. For example, element 0 goes to progserv_UniId and element 13 goes to
            ' servprice_DateFrom. The last element, realservtype_UniId, goes to column 73. Boxing
            ' each value into Object lets the whole row be assigned in one step.
            Dim columnValuesArray() As Object = New Object() {progserv_UniId, progserv_Name, progserv_client_TechId, progserv_transgroup_UniId, progserv_Required, progserv_realizeservice_TechId, progserv_Group, progserv_SubGroup, progserv_NonGroup, progserv_Invoiceable, progserv_supply_UniId, progserv_headcount_UniId, progserv_Insured, servprice_DateFrom, servprice_DateTo, servprice_brokzonename_UniId, servprice_brokerage, servprice_brokeragepercentbit, servprice_brokeragepercent, servprice_SupplyPrice, servprice_UniId, servprice_PricePercentBit, servprice_PricePercent, servprice_PriceGross, servprice_Monday, servprice_Tuesday, servprice_Wednesday, servprice_Thursday, servprice_Friday, servprice_Saturday, servprice_Sunday, servprice_Margin, servprice_PriceVAT, servprice_ExtensionFrom, servprice_ExtensionTo, servprice_pricecurr_UniId, servrule_UniId, servrule_Name, servrule_MainBed, servrule_ExtraBed, servrule_servruletype_UniId, servrule_Day, servrule_WeekDays, servrule_Other, servrule_AdultNumber, servrule_ChildNumber, servrule_ChildCounter, servrule_EachBedWithParent, accom_UniId, accom_Name, accom_Code, accomroomtype_UniId, accomroomtype_Bed, accomroomtype_ExtraBed, accomroomtype_DateHandler, transgroup_Name, accomcont_Free, headcount_Free, headcont_UniId, unittype_UniId, unittype_Name, unittype_Night, unittype_Unit, unittype_Day, unittype_Trip, unittype_Person, supply_Name, roomtype_Name, client_Name, SumPrice, Amount, Selected, servprice_supplycurr_UniId, realservtype_UniId}
            ' ItemArray writes the values by ordinal. An array longer than the column collection
            ' makes the assignment throw. A Nothing element, which here can only come from a
            ' String argument, counts as no value, so that column keeps its default. That default
            ' is DBNull, because InitClass gives no column a default value.
            rowistProgramServiceRow.ItemArray = columnValuesArray
            ' Attaching the row gives it the Added state and raises RowChanging and RowChanged
            ' with the Add action. Those calls run through the OnRowChanging and OnRowChanged
            ' overrides below, so typed handlers see the new row before this method returns. An
            ' exception thrown by a handler leaves this method with that exception.
            Me.Rows.Add(rowistProgramServiceRow)
            ' The returned row is the same instance now held in Rows, so later property sets on it
            ' go through change tracking.
            Return rowistProgramServiceRow
        End Function
        
        ''' <summary>
        ''' Lets a For Each over the table itself yield its rows, as plain Objects that are
        ''' istProgramServiceRow at run time. The enumeration includes rows marked Deleted that have
        ''' not been accepted yet. Reading a field of such a row throws, so loops that read values
        ''' should check RowState first.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            ' Hands back the enumerator of the live row collection. Adding or removing rows while
            ' the loop runs can break the enumeration.
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' Returns an empty table with the same schema, typed as this class rather than as a plain
        ''' DataTable.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone calls CreateInstance below to get the new object and then copies the
            ' columns into it, but not the rows. That is why the cast to
            ' istProgramServiceDataTable succeeds.
            Dim cln As istProgramServiceDataTable = CType(MyBase.Clone, istProgramServiceDataTable)
            ' The cached column fields of the clone do not point at its copied columns yet.
            ' InitVars looks them up by name, so the typed column properties and the row accessors
            ' of the clone work against its own columns.
            cln.InitVars
            ' The result holds no rows. Callers that need data as well must copy or import rows
            ' themselves.
            Return cln
        End Function
        
        ''' <summary>
        ''' The base class calls this whenever it needs a new table of the same kind, as Clone does.
        ''' Without the override a clone would be a plain DataTable, and the cast in Clone would
        ''' fail.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Uses the parameterless constructor, so any setup done there also runs for every
            ' clone.
            Return New istProgramServiceDataTable
        End Function
        
        ''' <summary>
        ''' Points every cached column field at the column of the same name already in Columns.
        ''' Clone and any other code that fills Columns without InitClass must call this before
        ''' typed access. Columns(name) gives Nothing for an unknown name, so renaming a column in
        ''' InitClass without changing its name here leaves that field Nothing. Typed row access to
        ''' that column then fails.
        ''' </summary>
        Friend Sub InitVars()
            ' Lookup is by name, not by position, so this list does not need to follow the order
            ' that AddistProgramServiceRow relies on.
            Me.columnprogserv_UniId = Me.Columns("progserv_UniId")
            Me.columnprogserv_Name = Me.Columns("progserv_Name")
            Me.columnprogserv_client_TechId = Me.Columns("progserv_client_TechId")
            Me.columnprogserv_transgroup_UniId = Me.Columns("progserv_transgroup_UniId")
            Me.columnprogserv_Required = Me.Columns("progserv_Required")
            Me.columnprogserv_realizeservice_TechId = Me.Columns("progserv_realizeservice_TechId")
            Me.columnprogserv_Group = Me.Columns("progserv_Group")
            Me.columnprogserv_SubGroup = Me.Columns("progserv_SubGroup")
            Me.columnprogserv_NonGroup = Me.Columns("progserv_NonGroup")
            Me.columnprogserv_Invoiceable = Me.Columns("progserv_Invoiceable")
            Me.columnprogserv_supply_UniId = Me.Columns("progserv_supply_UniId")
            Me.columnprogserv_headcount_UniId = Me.Columns("progserv_headcount_UniId")
            Me.columnprogserv_Insured = Me.Columns("progserv_Insured")
            Me.columnservprice_DateFrom = Me.Columns("servprice_DateFrom")
            Me.columnservprice_DateTo = Me.Columns("servprice_DateTo")
            Me.columnservprice_brokzonename_UniId = Me.Columns("servprice_brokzonename_UniId")
            Me.columnservprice_brokerage = Me.Columns("servprice_brokerage")
            Me.columnservprice_brokeragepercentbit = Me.Columns("servprice_brokeragepercentbit")
            Me.columnservprice_brokeragepercent = Me.Columns("servprice_brokeragepercent")
            Me.columnservprice_SupplyPrice = Me.Columns("servprice_SupplyPrice")
            Me.columnservprice_UniId = Me.Columns("servprice_UniId")
            Me.columnservprice_PricePercentBit = Me.Columns("servprice_PricePercentBit")
            Me.columnservprice_PricePercent = Me.Columns("servprice_PricePercent")
            Me.columnservprice_PriceGross = Me.Columns("servprice_PriceGross")
            Me.columnservprice_Monday = Me.Columns("servprice_Monday")
            Me.columnservprice_Tuesday = Me.Columns("servprice_Tuesday")
            Me.columnservprice_Wednesday = Me.Columns("servprice_Wednesday")
            Me.columnservprice_Thursday = Me.Columns("servprice_Thursday")
            Me.columnservprice_Friday = Me.Columns("servprice_Friday")
            Me.columnservprice_Saturday = Me.Columns("servprice_Saturday")
            Me.columnservprice_Sunday = Me.Columns("servprice_Sunday")
            Me.columnservprice_Margin = Me.Columns("servprice_Margin")
            Me.columnservprice_PriceVAT = Me.Columns("servprice_PriceVAT")
            Me.columnservprice_ExtensionFrom = Me.Columns("servprice_ExtensionFrom")
            Me.columnservprice_ExtensionTo = Me.Columns("servprice_ExtensionTo")
            Me.columnservprice_pricecurr_UniId = Me.Columns("servprice_pricecurr_UniId")
            Me.columnservrule_UniId = Me.Columns("servrule_UniId")
            Me.columnservrule_Name = Me.Columns("servrule_Name")
            Me.columnservrule_MainBed = Me.Columns("servrule_MainBed")
            Me.columnservrule_ExtraBed = Me.Columns("servrule_ExtraBed")
            Me.columnservrule_servruletype_UniId = Me.Columns("servrule_servruletype_UniId")
            Me.columnservrule_Day = Me.Columns("servrule_Day")
            Me.columnservrule_WeekDays = Me.Columns("servrule_WeekDays")
            Me.columnservrule_Other = Me.Columns("servrule_Other")
            Me.columnservrule_AdultNumber = Me.Columns("servrule_AdultNumber")
            Me.columnservrule_ChildNumber = Me.Columns("servrule_ChildNumber")
            Me.columnservrule_ChildCounter = Me.Columns("servrule_ChildCounter")
            Me.columnservrule_EachBedWithParent = Me.Columns("servrule_EachBedWithParent")
            Me.columnaccom_UniId = Me.Columns("accom_UniId")
            Me.columnaccom_Name = Me.Columns("accom_Name")
            Me.columnaccom_Code = Me.Columns("accom_Code")
            Me.columnaccomroomtype_UniId = Me.Columns("accomroomtype_UniId")
            Me.columnaccomroomtype_Bed = Me.Columns("accomroomtype_Bed")
            Me.columnaccomroomtype_ExtraBed = Me.Columns("accomroomtype_ExtraBed")
            Me.columnaccomroomtype_DateHandler = Me.Columns("accomroomtype_DateHandler")
            Me.columntransgroup_Name = Me.Columns("transgroup_Name")
            Me.columnaccomcont_Free = Me.Columns("accomcont_Free")
            Me.columnheadcount_Free = Me.Columns("headcount_Free")
            Me.columnheadcont_UniId = Me.Columns("headcont_UniId")
            Me.columnunittype_UniId = Me.Columns("unittype_UniId")
            Me.columnunittype_Name = Me.Columns("unittype_Name")
            Me.columnunittype_Night = Me.Columns("unittype_Night")
            Me.columnunittype_Unit = Me.Columns("unittype_Unit")
            Me.columnunittype_Day = Me.Columns("unittype_Day")
            Me.columnunittype_Trip = Me.Columns("unittype_Trip")
            Me.columnunittype_Person = Me.Columns("unittype_Person")
            Me.columnsupply_Name = Me.Columns("supply_Name")
            Me.columnroomtype_Name = Me.Columns("roomtype_Name")
            Me.columnclient_Name = Me.Columns("client_Name")
            Me.columnSumPrice = Me.Columns("SumPrice")
            Me.columnAmount = Me.Columns("Amount")
            Me.columnSelected = Me.Columns("Selected")
            Me.columnservprice_supplycurr_UniId = Me.Columns("servprice_supplycurr_UniId")
            ' This is the last of the 74 lookups and must stay in step with the last column added
            ' by InitClass.
            Me.columnrealservtype_UniId = Me.Columns("realservtype_UniId")
        End Sub
        
        ''' <summary>
        ''' Defines the schema from scratch. It creates each DataColumn with its .NET type, stores
        ''' it in its field and adds it to Columns. The order of the Add calls fixes each column's
        ''' ordinal, and AddistProgramServiceRow depends on those ordinals. No column gets a default
        ''' value, a uniqueness constraint or a change to AllowDBNull here, so unset cells hold
        ''' DBNull and duplicate values are accepted.
        ''' </summary>
        Private Sub InitClass()
            ' Every column uses Nothing for the expression, so none is computed.
            ' MappingType.Element makes each value serialize as a child XML element of the row
            ' when the DataSet is written as XML.
            Me.columnprogserv_UniId = New Global.System.Data.DataColumn("progserv_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            ' Adding the column right after creating it keeps field order and ordinal order the
            ' same. progserv_UniId is therefore ordinal 0.
            Me.Columns.Add(Me.columnprogserv_UniId)
            Me.columnprogserv_Name = New Global.System.Data.DataColumn("progserv_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnprogserv_Name)
            Me.columnprogserv_client_TechId = New Global.System.Data.DataColumn("progserv_client_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnprogserv_client_TechId)
            Me.columnprogserv_transgroup_UniId = New Global.System.Data.DataColumn("progserv_transgroup_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnprogserv_transgroup_UniId)
            Me.columnprogserv_Required = New Global.System.Data.DataColumn("progserv_Required", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnprogserv_Required)
            Me.columnprogserv_realizeservice_TechId = New Global.System.Data.DataColumn("progserv_realizeservice_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnprogserv_realizeservice_TechId)
            Me.columnprogserv_Group = New Global.System.Data.DataColumn("progserv_Group", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnprogserv_Group)
            Me.columnprogserv_SubGroup = New Global.System.Data.DataColumn("progserv_SubGroup", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnprogserv_SubGroup)
            Me.columnprogserv_NonGroup = New Global.System.Data.DataColumn("progserv_NonGroup", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnprogserv_NonGroup)
            Me.columnprogserv_Invoiceable = New Global.System.Data.DataColumn("progserv_Invoiceable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnprogserv_Invoiceable)
            Me.columnprogserv_supply_UniId = New Global.System.Data.DataColumn("progserv_supply_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnprogserv_supply_UniId)
            Me.columnprogserv_headcount_UniId = New Global.System.Data.DataColumn("progserv_headcount_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnprogserv_headcount_UniId)
            Me.columnprogserv_Insured = New Global.System.Data.DataColumn("progserv_Insured", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnprogserv_Insured)
            ' Date columns hold a full date and time value. Any range check between
            ' servprice_DateFrom and servprice_DateTo is left to callers, since this table applies
            ' none.
            Me.columnservprice_DateFrom = New Global.System.Data.DataColumn("servprice_DateFrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnservprice_DateFrom)
            Me.columnservprice_DateTo = New Global.System.Data.DataColumn("servprice_DateTo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnservprice_DateTo)
            Me.columnservprice_brokzonename_UniId = New Global.System.Data.DataColumn("servprice_brokzonename_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnservprice_brokzonename_UniId)
            Me.columnservprice_brokerage = New Global.System.Data.DataColumn("servprice_brokerage", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnservprice_brokerage)
            ' servprice_brokeragepercentbit is typed Integer, while servprice_PricePercentBit
            ' further down is Boolean. Values must match each column's own type, so a Boolean
            ' written here is converted to an integer by the column.
            Me.columnservprice_brokeragepercentbit = New Global.System.Data.DataColumn("servprice_brokeragepercentbit", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnservprice_brokeragepercentbit)
            Me.columnservprice_brokeragepercent = New Global.System.Data.DataColumn("servprice_brokeragepercent", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnservprice_brokeragepercent)
            ' Money amounts such as SupplyPrice, PriceGross, Margin and PriceVAT are Decimal,
            ' which keeps exact decimal fractions with no binary rounding.
            Me.columnservprice_SupplyPrice = New Global.System.Data.DataColumn("servprice_SupplyPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnservprice_SupplyPrice)
            Me.columnservprice_UniId = New Global.System.Data.DataColumn("servprice_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnservprice_UniId)
            Me.columnservprice_PricePercentBit = New Global.System.Data.DataColumn("servprice_PricePercentBit", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnservprice_PricePercentBit)
            Me.columnservprice_PricePercent = New Global.System.Data.DataColumn("servprice_PricePercent", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnservprice_PricePercent)
            Me.columnservprice_PriceGross = New Global.System.Data.DataColumn("servprice_PriceGross", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnservprice_PriceGross)
            ' Each weekday from Monday to Sunday has its own Boolean column, rather than one
            ' combined value, so filters can test each day separately.
            Me.columnservprice_Monday = New Global.System.Data.DataColumn("servprice_Monday", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnservprice_Monday)
            Me.columnservprice_Tuesday = New Global.System.Data.DataColumn("servprice_Tuesday", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnservprice_Tuesday)
            Me.columnservprice_Wednesday = New Global.System.Data.DataColumn("servprice_Wednesday", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnservprice_Wednesday)
            Me.columnservprice_Thursday = New Global.System.Data.DataColumn("servprice_Thursday", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnservprice_Thursday)
            Me.columnservprice_Friday = New Global.System.Data.DataColumn("servprice_Friday", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnservprice_Friday)
            Me.columnservprice_Saturday = New Global.System.Data.DataColumn("servprice_Saturday", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnservprice_Saturday)
            Me.columnservprice_Sunday = New Global.System.Data.DataColumn("servprice_Sunday", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnservprice_Sunday)
            Me.columnservprice_Margin = New Global.System.Data.DataColumn("servprice_Margin", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnservprice_Margin)
            Me.columnservprice_PriceVAT = New Global.System.Data.DataColumn("servprice_PriceVAT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnservprice_PriceVAT)
            Me.columnservprice_ExtensionFrom = New Global.System.Data.DataColumn("servprice_ExtensionFrom", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnservprice_ExtensionFrom)
            Me.columnservprice_ExtensionTo = New Global.System.Data.DataColumn("servprice_ExtensionTo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnservprice_ExtensionTo)
            Me.columnservprice_pricecurr_UniId = New Global.System.Data.DataColumn("servprice_pricecurr_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnservprice_pricecurr_UniId)
            Me.columnservrule_UniId = New Global.System.Data.DataColumn("servrule_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnservrule_UniId)
            Me.columnservrule_Name = New Global.System.Data.DataColumn("servrule_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnservrule_Name)
            Me.columnservrule_MainBed = New Global.System.Data.DataColumn("servrule_MainBed", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnservrule_MainBed)
            Me.columnservrule_ExtraBed = New Global.System.Data.DataColumn("servrule_ExtraBed", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnservrule_ExtraBed)
            Me.columnservrule_servruletype_UniId = New Global.System.Data.DataColumn("servrule_servruletype_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnservrule_servruletype_UniId)
            Me.columnservrule_Day = New Global.System.Data.DataColumn("servrule_Day", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnservrule_Day)
            Me.columnservrule_WeekDays = New Global.System.Data.DataColumn("servrule_WeekDays", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnservrule_WeekDays)
            Me.columnservrule_Other = New Global.System.Data.DataColumn("servrule_Other", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnservrule_Other)
            Me.columnservrule_AdultNumber = New Global.System.Data.DataColumn("servrule_AdultNumber", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnservrule_AdultNumber)
            Me.columnservrule_ChildNumber = New Global.System.Data.DataColumn("servrule_ChildNumber", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnservrule_ChildNumber)
            Me.columnservrule_ChildCounter = New Global.System.Data.DataColumn("servrule_ChildCounter", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnservrule_ChildCounter)
            Me.columnservrule_EachBedWithParent = New Global.System.Data.DataColumn("servrule_EachBedWithParent", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnservrule_EachBedWithParent)
            Me.columnaccom_UniId = New Global.System.Data.DataColumn("accom_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnaccom_UniId)
            Me.columnaccom_Name = New Global.System.Data.DataColumn("accom_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnaccom_Name)
            Me.columnaccom_Code = New Global.System.Data.DataColumn("accom_Code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnaccom_Code)
            Me.columnaccomroomtype_UniId = New Global.System.Data.DataColumn("accomroomtype_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnaccomroomtype_UniId)
            Me.columnaccomroomtype_Bed = New Global.System.Data.DataColumn("accomroomtype_Bed", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnaccomroomtype_Bed)
            Me.columnaccomroomtype_ExtraBed = New Global.System.Data.DataColumn("accomroomtype_ExtraBed", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnaccomroomtype_ExtraBed)
            Me.columnaccomroomtype_DateHandler = New Global.System.Data.DataColumn("accomroomtype_DateHandler", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnaccomroomtype_DateHandler)
            Me.columntransgroup_Name = New Global.System.Data.DataColumn("transgroup_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columntransgroup_Name)
            Me.columnaccomcont_Free = New Global.System.Data.DataColumn("accomcont_Free", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnaccomcont_Free)
            Me.columnheadcount_Free = New Global.System.Data.DataColumn("headcount_Free", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnheadcount_Free)
            Me.columnheadcont_UniId = New Global.System.Data.DataColumn("headcont_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnheadcont_UniId)
            Me.columnunittype_UniId = New Global.System.Data.DataColumn("unittype_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnunittype_UniId)
            Me.columnunittype_Name = New Global.System.Data.DataColumn("unittype_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnunittype_Name)
            Me.columnunittype_Night = New Global.System.Data.DataColumn("unittype_Night", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnunittype_Night)
            Me.columnunittype_Unit = New Global.System.Data.DataColumn("unittype_Unit", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnunittype_Unit)
            Me.columnunittype_Day = New Global.System.Data.DataColumn("unittype_Day", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnunittype_Day)
            Me.columnunittype_Trip = New Global.System.Data.DataColumn("unittype_Trip", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnunittype_Trip)
            Me.columnunittype_Person = New Global.System.Data.DataColumn("unittype_Person", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnunittype_Person)
            Me.columnsupply_Name = New Global.System.Data.DataColumn("supply_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnsupply_Name)
            Me.columnroomtype_Name = New Global.System.Data.DataColumn("roomtype_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnroomtype_Name)
            Me.columnclient_Name = New Global.System.Data.DataColumn("client_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnclient_Name)
            ' SumPrice and Amount are Integer, unlike the Decimal price columns above. Values
            ' assigned to them must be whole numbers, and a fractional value is converted by the
            ' column before it is stored.
            Me.columnSumPrice = New Global.System.Data.DataColumn("SumPrice", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnSumPrice)
            Me.columnAmount = New Global.System.Data.DataColumn("Amount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnAmount)
            ' Selected is a Boolean column with no default. A row built without it reads as
            ' DBNull, and its typed accessor throws instead of returning False.
            Me.columnSelected = New Global.System.Data.DataColumn("Selected", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnSelected)
            Me.columnservprice_supplycurr_UniId = New Global.System.Data.DataColumn("servprice_supplycurr_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnservprice_supplycurr_UniId)
            Me.columnrealservtype_UniId = New Global.System.Data.DataColumn("realservtype_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnrealservtype_UniId)
        End Sub
        
        ''' <summary>
        ''' Returns a detached row that has all 74 columns but is not in Rows yet. Its cells are
        ''' DBNull until they are set. It must be passed to Rows.Add before it counts as part of the
        ''' table or raises any row events.
        ''' </summary>
        Public Function NewistProgramServiceRow() As istProgramServiceRow
            ' The cast holds for the same reason as in AddistProgramServiceRow, since NewRow
            ' always goes through NewRowFromBuilder.
            Return CType(Me.NewRow, istProgramServiceRow)
        End Function
        
        ''' <summary>
        ''' This hook is how the DataTable creates each row object, whether through NewRow or while
        ''' loading data. Returning the typed row here is what makes every row of this table an
        ''' istProgramServiceRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' The builder is passed on so the base DataRow can bind the row to this table. The row
            ' constructor then caches the table itself.
            Return New istProgramServiceRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base class which row type to use when it builds arrays of rows, so those
        ''' arrays hold the typed class.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istProgramServiceRow)
        End Function
        
        ''' <summary>
        ''' Runs after a row change is committed to the table, for example after an add, a field
        ''' change or an accepted edit. e.Action tells the handler which of these happened.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base call runs first, so handlers on the plain RowChanged event see the change
            ' before handlers on the typed event.
            MyBase.OnRowChanged(e)
            ' The typed event has the same sender and action as the base event, but its row is
            ' already cast. The cast is always valid because every row of this table comes from
            ' NewRowFromBuilder.
            RaiseEvent istProgramServiceRowChanged(Me, New istProgramServiceRowChangeEvent(CType(e.Row, istProgramServiceRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Runs before a change is applied, so handlers still see the row's old values. An
        ''' exception thrown by a handler propagates to the code that made the change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            ' Same cast and forwarding as in OnRowChanged, but raised before the base table
            ' applies the change.
            RaiseEvent istProgramServiceRowChanging(Me, New istProgramServiceRowChangeEvent(CType(e.Row, istProgramServiceRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Runs after a row is marked Deleted. At this point the row's current values can no longer
        ''' be read through the typed properties.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            ' The cast row is still the same object after deletion, so handlers can check its
            ' RowState or its original version.
            RaiseEvent istProgramServiceRowDeleted(Me, New istProgramServiceRowChangeEvent(CType(e.Row, istProgramServiceRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Runs while the row is still readable, which makes this the place for logic that needs
        ''' the values of a row being deleted.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent istProgramServiceRowDeleting(Me, New istProgramServiceRowChangeEvent(CType(e.Row, istProgramServiceRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Takes the row out of the collection at once. Unlike DataRow.Delete, it leaves no Deleted
        ''' row behind, so nothing here records the removal for a later update to a data source. The
        ''' row passed in must belong to this table's Rows, or Remove throws.
        ''' </summary>
        Public Sub RemoveistProgramServiceRow(ByVal row As istProgramServiceRow)
            ' Removing a row raises the delete events through the OnRowDeleting and OnRowDeleted
            ' overrides above.
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class istProgramServiceRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Friend, so code outside the assembly cannot call it. Rows come only from the table's
        ''' NewRowFromBuilder, which ties each row to a table of this type.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base constructor binds the row to the table described by the builder, so
            ' Me.Table is already set on the next line.
            MyBase.New(rb)
            ' Caches the owning table, already cast, so each property reaches its column object
            ' through the typed column properties without casting on every access. It holds the
            ' table that created the row, so a row must not be treated as belonging to another
            ' table.
            Me.tableistProgramService = CType(Me.Table, istProgramServiceDataTable)
        End Sub
        
        ''' <summary>
        ''' Typed access to the progserv_UniId cell of the current row version. The getter converts
        ''' the stored Object to Integer, and the setter writes through the DataRow indexer, so
        ''' change events and row-state tracking apply.
        ''' </summary>
        Public Property progserv_UniId() As Integer
            Get
                ' The Try covers only the conversion. Any other error, such as reading a row
                ' marked Deleted, passes through without being wrapped.
                Try 
                    ' Reading by DataColumn rather than by name or ordinal avoids a lookup and
                    ' does not depend on column order. A cell holding DBNull cannot convert to
                    ' Integer and throws InvalidCastException.
                    Return CType(Me(Me.tableistProgramService.progserv_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    ' Turns the cast failure into a StrongTypingException that keeps the original
                    ' exception as its inner exception. Callers that can meet a null cell should
                    ' test it before reading, rather than rely on this exception.
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning through the indexer raises RowChanging and RowChanged for an attached
                ' row, unless an edit is open. In that case the change waits until EndEdit.
                Me(Me.tableistProgramService.progserv_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A String column behaves like the value-type ones. A DBNull cell throws
        ''' StrongTypingException instead of returning Nothing or an empty string.
        ''' </summary>
        Public Property progserv_Name() As String
            Get
                Try 
                    ' CType to String cannot convert DBNull, so this throws InvalidCastException
                    ' for a null cell, which the Catch below wraps.
                    Return CType(Me(Me.tableistProgramService.progserv_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' The value is stored as given, and this setter enforces no length or format rule.
                Me(Me.tableistProgramService.progserv_NameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same read and write pattern as progserv_UniId, for the progserv_client_TechId Integer
        ''' column.
        ''' </summary>
        Public Property progserv_client_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistProgramService.progserv_client_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgramService.progserv_client_TechIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same pattern for progserv_transgroup_UniId. Reading it on a row where the column was
        ''' never set throws, because the column has no default.
        ''' </summary>
        Public Property progserv_transgroup_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistProgramService.progserv_transgroup_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistProgramService.progserv_transgroup_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A Boolean flag with no default. An unset cell throws on read instead of giving False, so
        ''' code that reads this flag must handle the null case.
        ''' </summary>
        Public Property progserv_Required() As Boolean
            Get
                Try 
                    ' CType to Boolean succeeds only for a stored Boolean. DBNull throws here and
                    ' is wrapped by the Catch below.
                    Return CType(Me(Me.tableistProgramService.progserv_RequiredColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing True or False replaces any DBNull. After that the getter no longer
                ' throws for this row.
                Me(Me.tableistProgramService.progserv_RequiredColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
