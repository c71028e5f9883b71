' Holds insurance policy records in memory as a strongly typed ADO.NET DataSet. A nested table
' class sets up the columns, the key and the defaults, and a nested row class exposes each column
' as a typed property. Rows are created through the table, where NewRow goes through
' NewRowFromBuilder, so each row is an isvInsurancePolicyRow that keeps a typed reference back to
' its table. The row properties read and write through column fields that InitClass creates and
' InitVars re-binds by name. The column order set in InitClass is also the positional ItemArray
' order used by AddisvInsurancePolicyRow, so the two must change together. Add, change and delete
' notifications go through the base DataTable handlers first and are then raised again as typed
' events.
Partial Public Class InsurancePolicyDS
    Inherits DataSet

    Partial Public Class isvInsurancePolicyDataTable
        Inherits DataTable
        Implements IEnumerable

        ''' <summary>
        ''' Builds and appends a fully populated row in one call and returns it, so the caller can
        ''' keep working with the typed object. The Date parameters are value types, so this path
        ''' can never leave a date column as DBNull; passing Nothing stores DateTime.MinValue
        ''' instead. A row that needs an empty date should therefore be built with
        ''' NewisvInsurancePolicyRow and added separately. The parameter list omits ins_UniId
        ''' because the table assigns that value itself.
        ''' </summary>
        Public Function AddisvInsurancePolicyRow(ByVal ins_user_TechId As Integer, ByVal ins_office_TechId As Integer, ByVal ins_insprod_UniId As Integer, ByVal ins_client_TechId As Integer, ByVal ins_PaybackNumber As String, ByVal ins_insinv_UniId As Integer, ByVal ins_cashrec_UniId As Integer, ByVal ins_LengthenNumber As String, ByVal ins_Number As String, ByVal ins_Date As Date, ByVal ins_DateFrom As Date, ByVal ins_DateTo As Date, ByVal ins_ClientName As String, ByVal ins_ClientPostCode As String, ByVal ins_ClientCity As String, ByVal ins_ClientAddress As String, ByVal ins_ClientCountry_UniId As Integer, ByVal ins_Manual As Boolean, ByVal ins_Price As Decimal, ByVal ins_PriceBase As Decimal, ByVal ins_Comment As String, ByVal ins_Storno As Boolean, ByVal ins_Printed As Boolean, ByVal ins_PrintCount As Byte, ByVal ins_SheetNumber As String, ByVal ins_GeoDateFrom As Date, ByVal ins_GeoDateTo As Date, ByVal ins_Strength As Byte, ByVal ins_Strength65 As Byte, ByVal ins_Group As Boolean, ByVal ins_PayBack As Boolean, ByVal ins_Destination As String, ByVal ins_Lengthen As Boolean, ByVal ins_PositionNumber As String, ByVal ins_pass_TechId As Integer, ByVal ins_geo_UniId As Integer, ByVal ins_CarPlate As String, ByVal ins_TrafficPutDate As Date, ByVal ins_Paybacked As Boolean, ByVal cashrec_Number As String, ByVal orig_DateFrom As Date, ByVal orig_DateTo As Date, ByVal selected As Boolean, ByVal mainpassanger As String, ByVal insinv_Number As String, ByVal orig_Date As Date, ByVal ins_TravelDateFrom As Date, ByVal ins_TravelDateTo As Date, ByVal ins_FlightNumber As String, ByVal ins_FlightTicketNumber As String, ByVal ins_CancelDateFrom As Date, ByVal ins_CancelDateTo As Date, ByVal ins_Imported As String, ByVal res_TechId As Integer, ByVal res_Number As String) As isvInsurancePolicyRow
            ' NewRow goes through NewRowFromBuilder, which is why this cast to the typed row
            ' holds. The new row starts detached, with the column defaults and the next
            ' auto-increment key already filled in.
            Dim rowisvInsurancePolicyRow As isvInsurancePolicyRow = CType(Me.NewRow, isvInsurancePolicyRow)
            ' ItemArray is positional, so each slot must line up with the column order laid down
            ' in InitClass. Adding, removing or reordering a column means editing this array, the
            ' parameter list and InitClass together. The leading Nothing stands for ins_UniId and
            ' keeps the auto-increment key the row already has. For example, ins_Number is the
            ' tenth column added, so it sits at index 9 here.
            rowisvInsurancePolicyRow.ItemArray = New Object() {Nothing, ins_user_TechId, ins_office_TechId, ins_insprod_UniId, ins_client_TechId, ins_PaybackNumber, ins_insinv_UniId, ins_cashrec_UniId, ins_LengthenNumber, ins_Number, ins_Date, ins_DateFrom, ins_DateTo, ins_ClientName, ins_ClientPostCode, ins_ClientCity, ins_ClientAddress, ins_ClientCountry_UniId, ins_Manual, ins_Price, ins_PriceBase, ins_Comment, ins_Storno, ins_Printed, ins_PrintCount, ins_SheetNumber, ins_GeoDateFrom, ins_GeoDateTo, ins_Strength, ins_Strength65, ins_Group, ins_PayBack, ins_Destination, ins_Lengthen, ins_PositionNumber, ins_pass_TechId, ins_geo_UniId, ins_CarPlate, ins_TrafficPutDate, ins_Paybacked, cashrec_Number, orig_DateFrom, orig_DateTo, selected, mainpassanger, insinv_Number, orig_Date, ins_TravelDateFrom, ins_TravelDateTo, ins_FlightNumber, ins_FlightTicketNumber, ins_CancelDateFrom, ins_CancelDateTo, ins_Imported, res_TechId, res_Number}
            ' Adding to Rows enforces Constraint1, so a key that is already present raises a
            ' ConstraintException. Adding also fires the changing and changed handlers below with
            ' the Add action.
            Me.Rows.Add(rowisvInsurancePolicyRow)
            Return rowisvInsurancePolicyRow
        End Function

        ''' <summary>
        ''' Looks up a row by primary key, which exists because InitClass creates Constraint1 as the
        ''' primary key. Returns Nothing when no row carries the key, so callers must test the
        ''' result. For example, after two rows are added to an empty table, FindByins_UniId(-2)
        ''' returns the second one.
        ''' </summary>
        Public Function FindByins_UniId(ByVal ins_UniId As Integer) As isvInsurancePolicyRow
            ' Find takes one value per primary-key column, hence the one-element array. Casting
            ' the Nothing that comes back from a miss still yields Nothing.
            Return CType(Me.Rows.Find(New Object() {ins_UniId}), isvInsurancePolicyRow)
        End Function

        ''' <summary>
        ''' Lets the table be walked with For Each. Items come out as Object, but each is an
        ''' isvInsurancePolicyRow. Rows that are only marked Deleted still appear in the walk, and
        ''' reading their typed properties fails.
        ''' </summary>
        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Copies the schema without data. The base Clone builds the new table through
        ''' CreateInstance, which is why the cast to the typed class succeeds.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As isvInsurancePolicyDataTable = CType(MyBase.Clone, isvInsurancePolicyDataTable)
            ' Points the cached column fields at the clone's own Columns collection, so typed row
            ' properties on the clone read the clone's columns and not this table's.
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' DataTable.Clone and Copy call this to create the empty instance, so copies keep the
        ''' derived type. Returning a plain DataTable here would make the cast in Clone fail.
        ''' </summary>
        Protected Overrides Function CreateInstance() As DataTable
            Return New isvInsurancePolicyDataTable
        End Function

        ''' <summary>
        ''' Re-binds each cached column field by name from a Columns collection that already exists,
        ''' as after cloning; it creates nothing. A name that matches no column leaves its field as
        ''' Nothing, and any typed accessor that uses that field then fails. The names here must
        ''' therefore track InitClass exactly.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnins_UniId = Me.Columns("ins_UniId")
            Me.columnins_user_TechId = Me.Columns("ins_user_TechId")
            Me.columnins_office_TechId = Me.Columns("ins_office_TechId")
            Me.columnins_insprod_UniId = Me.Columns("ins_insprod_UniId")
            Me.columnins_client_TechId = Me.Columns("ins_client_TechId")
            Me.columnins_PaybackNumber = Me.Columns("ins_PaybackNumber")
            Me.columnins_insinv_UniId = Me.Columns("ins_insinv_UniId")
            Me.columnins_cashrec_UniId = Me.Columns("ins_cashrec_UniId")
            Me.columnins_LengthenNumber = Me.Columns("ins_LengthenNumber")
            Me.columnins_Number = Me.Columns("ins_Number")
            Me.columnins_Date = Me.Columns("ins_Date")
            Me.columnins_DateFrom = Me.Columns("ins_DateFrom")
            Me.columnins_DateTo = Me.Columns("ins_DateTo")
            Me.columnins_ClientName = Me.Columns("ins_ClientName")
            Me.columnins_ClientPostCode = Me.Columns("ins_ClientPostCode")
            Me.columnins_ClientCity = Me.Columns("ins_ClientCity")
            Me.columnins_ClientAddress = Me.Columns("ins_ClientAddress")
            Me.columnins_ClientCountry_UniId = Me.Columns("ins_ClientCountry_UniId")
            Me.columnins_Manual = Me.Columns("ins_Manual")
            Me.columnins_Price = Me.Columns("ins_Price")
            Me.columnins_PriceBase = Me.Columns("ins_PriceBase")
            Me.columnins_Comment = Me.Columns("ins_Comment")
            Me.columnins_Storno = Me.Columns("ins_Storno")
            Me.columnins_Printed = Me.Columns("ins_Printed")
            Me.columnins_PrintCount = Me.Columns("ins_PrintCount")
            Me.columnins_SheetNumber = Me.Columns("ins_SheetNumber")
            Me.columnins_GeoDateFrom = Me.Columns("ins_GeoDateFrom")
            Me.columnins_GeoDateTo = Me.Columns("ins_GeoDateTo")
            Me.columnins_Strength = Me.Columns("ins_Strength")
            Me.columnins_Strength65 = Me.Columns("ins_Strength65")
            Me.columnins_Group = Me.Columns("ins_Group")
            Me.columnins_PayBack = Me.Columns("ins_PayBack")
            Me.columnins_Destination = Me.Columns("ins_Destination")
            Me.columnins_Lengthen = Me.Columns("ins_Lengthen")
            Me.columnins_PositionNumber = Me.Columns("ins_PositionNumber")
            Me.columnins_pass_TechId = Me.Columns("ins_pass_TechId")
            Me.columnins_geo_UniId = Me.Columns("ins_geo_UniId")
            Me.columnins_CarPlate = Me.Columns("ins_CarPlate")
            Me.columnins_TrafficPutDate = Me.Columns("ins_TrafficPutDate")
            Me.columnins_Paybacked = Me.Columns("ins_Paybacked")
            Me.columncashrec_Number = Me.Columns("cashrec_Number")
            Me.columnorig_DateFrom = Me.Columns("orig_DateFrom")
            Me.columnorig_DateTo = Me.Columns("orig_DateTo")
            Me.columnselected = Me.Columns("selected")
            Me.columnmainpassanger = Me.Columns("mainpassanger")
            Me.columninsinv_Number = Me.Columns("insinv_Number")
            Me.columnorig_Date = Me.Columns("orig_Date")
            Me.columnins_TravelDateFrom = Me.Columns("ins_TravelDateFrom")
            Me.columnins_TravelDateTo = Me.Columns("ins_TravelDateTo")
            Me.columnins_FlightNumber = Me.Columns("ins_FlightNumber")
            Me.columnins_FlightTicketNumber = Me.Columns("ins_FlightTicketNumber")
            Me.columnins_CancelDateFrom = Me.Columns("ins_CancelDateFrom")
            Me.columnins_CancelDateTo = Me.Columns("ins_CancelDateTo")
            Me.columnins_Imported = Me.Columns("ins_Imported")
            Me.columnres_TechId = Me.Columns("res_TechId")
            Me.columnres_Number = Me.Columns("res_Number")
        End Sub

        ''' <summary>
        ''' Defines the schema from scratch. It creates each column with its .NET type and adds it
        ''' to Columns in an order that fixes the ItemArray positions. Only then does it apply the
        ''' key rules and defaults, which refer to columns already in the collection.
        ''' </summary>
        Private Sub InitClass()
            ' Each column is built with no expression, so it holds stored values rather than
            ' computed ones. MappingType.Element makes it serialize as a child element when the
            ' DataSet is written as XML.
            Me.columnins_UniId = New DataColumn("ins_UniId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnins_UniId)
            Me.columnins_user_TechId = New DataColumn("ins_user_TechId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnins_user_TechId)
            Me.columnins_office_TechId = New DataColumn("ins_office_TechId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnins_office_TechId)
            Me.columnins_insprod_UniId = New DataColumn("ins_insprod_UniId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnins_insprod_UniId)
            Me.columnins_client_TechId = New DataColumn("ins_client_TechId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnins_client_TechId)
            Me.columnins_PaybackNumber = New DataColumn("ins_PaybackNumber", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnins_PaybackNumber)
            Me.columnins_insinv_UniId = New DataColumn("ins_insinv_UniId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnins_insinv_UniId)
            Me.columnins_cashrec_UniId = New DataColumn("ins_cashrec_UniId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnins_cashrec_UniId)
            Me.columnins_LengthenNumber = New DataColumn("ins_LengthenNumber", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnins_LengthenNumber)
            Me.columnins_Number = New DataColumn("ins_Number", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnins_Number)
            ' None of the DateTime columns is given a DefaultValue below. A row from
            ' NewisvInsurancePolicyRow therefore holds DBNull in every date column until a value
            ' is set.
            Me.columnins_Date = New DataColumn("ins_Date", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnins_Date)
            Me.columnins_DateFrom = New DataColumn("ins_DateFrom", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnins_DateFrom)
            Me.columnins_DateTo = New DataColumn("ins_DateTo", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnins_DateTo)
            Me.columnins_ClientName = New DataColumn("ins_ClientName", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnins_ClientName)
            Me.columnins_ClientPostCode = New DataColumn("ins_ClientPostCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnins_ClientPostCode)
            Me.columnins_ClientCity = New DataColumn("ins_ClientCity", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnins_ClientCity)
            Me.columnins_ClientAddress = New DataColumn("ins_ClientAddress", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnins_ClientAddress)
            Me.columnins_ClientCountry_UniId = New DataColumn("ins_ClientCountry_UniId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnins_ClientCountry_UniId)
            Me.columnins_Manual = New DataColumn("ins_Manual", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnins_Manual)
            Me.columnins_Price = New DataColumn("ins_Price", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnins_Price)
            Me.columnins_PriceBase = New DataColumn("ins_PriceBase", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnins_PriceBase)
            Me.columnins_Comment = New DataColumn("ins_Comment", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnins_Comment)
            Me.columnins_Storno = New DataColumn("ins_Storno", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnins_Storno)
            Me.columnins_Printed = New DataColumn("ins_Printed", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnins_Printed)
            ' Byte columns hold only 0 through 255. A Byte property argument outside that range
            ' fails on conversion before it ever reaches the row.
            Me.columnins_PrintCount = New DataColumn("ins_PrintCount", GetType(System.Byte), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnins_PrintCount)
            Me.columnins_SheetNumber = New DataColumn("ins_SheetNumber", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnins_SheetNumber)
            Me.columnins_GeoDateFrom = New DataColumn("ins_GeoDateFrom", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnins_GeoDateFrom)
            Me.columnins_GeoDateTo = New DataColumn("ins_GeoDateTo", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnins_GeoDateTo)
            Me.columnins_Strength = New DataColumn("ins_Strength", GetType(System.Byte), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnins_Strength)
            Me.columnins_Strength65 = New DataColumn("ins_Strength65", GetType(System.Byte), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnins_Strength65)
            Me.columnins_Group = New DataColumn("ins_Group", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnins_Group)
            Me.columnins_PayBack = New DataColumn("ins_PayBack", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnins_PayBack)
            Me.columnins_Destination = New DataColumn("ins_Destination", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnins_Destination)
            Me.columnins_Lengthen = New DataColumn("ins_Lengthen", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnins_Lengthen)
            Me.columnins_PositionNumber = New DataColumn("ins_PositionNumber", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnins_PositionNumber)
            Me.columnins_pass_TechId = New DataColumn("ins_pass_TechId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnins_pass_TechId)
            Me.columnins_geo_UniId = New DataColumn("ins_geo_UniId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnins_geo_UniId)
            Me.columnins_CarPlate = New DataColumn("ins_CarPlate", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnins_CarPlate)
            Me.columnins_TrafficPutDate = New DataColumn("ins_TrafficPutDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnins_TrafficPutDate)
            Me.columnins_Paybacked = New DataColumn("ins_Paybacked", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnins_Paybacked)
            Me.columncashrec_Number = New DataColumn("cashrec_Number", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncashrec_Number)
            Me.columnorig_DateFrom = New DataColumn("orig_DateFrom", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnorig_DateFrom)
            Me.columnorig_DateTo = New DataColumn("orig_DateTo", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnorig_DateTo)
            Me.columnselected = New DataColumn("selected", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnselected)
            Me.columnmainpassanger = New DataColumn("mainpassanger", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnmainpassanger)
            Me.columninsinv_Number = New DataColumn("insinv_Number", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columninsinv_Number)
            Me.columnorig_Date = New DataColumn("orig_Date", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnorig_Date)
            Me.columnins_TravelDateFrom = New DataColumn("ins_TravelDateFrom", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnins_TravelDateFrom)
            Me.columnins_TravelDateTo = New DataColumn("ins_TravelDateTo", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnins_TravelDateTo)
            Me.columnins_FlightNumber = New DataColumn("ins_FlightNumber", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnins_FlightNumber)
            Me.columnins_FlightTicketNumber = New DataColumn("ins_FlightTicketNumber", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnins_FlightTicketNumber)
            Me.columnins_CancelDateFrom = New DataColumn("ins_CancelDateFrom", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnins_CancelDateFrom)
            Me.columnins_CancelDateTo = New DataColumn("ins_CancelDateTo", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnins_CancelDateTo)
            Me.columnins_Imported = New DataColumn("ins_Imported", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnins_Imported)
            Me.columnres_TechId = New DataColumn("res_TechId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnres_TechId)
            Me.columnres_Number = New DataColumn("res_Number", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnres_Number)
            ' The third argument, True, makes this unique constraint the table's primary key,
            ' which FindByins_UniId depends on.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnins_UniId}, True))
            ' AutoIncrement fills the key when a row is created. That is why
            ' AddisvInsurancePolicyRow passes Nothing in the key's slot.
            Me.columnins_UniId.AutoIncrement = True
            ' A seed and step of -1 count downward, so rows created in this table get -1, then -2,
            ' -3 and so on.
            Me.columnins_UniId.AutoIncrementSeed = -1
            Me.columnins_UniId.AutoIncrementStep = -1
            ' The key can never be DBNull. This is why the ins_UniId getter, unlike the other
            ' getters, has no DBNull guard.
            Me.columnins_UniId.AllowDBNull = False
            ' ReadOnly makes writes through the ins_UniId setter subject to DataColumn's read-only
            ' check, so the key is not meant to be edited by callers.
            Me.columnins_UniId.ReadOnly = True
            Me.columnins_UniId.Unique = True
            ' These defaults make new rows start with 0, empty strings and False instead of
            ' DBNull. As a result, their typed getters can be read without setting every field
            ' first. ins_UniId and the DateTime columns are not covered here.
            Me.columnins_user_TechId.DefaultValue = CType(0, Integer)
            Me.columnins_office_TechId.DefaultValue = CType(0, Integer)
            Me.columnins_insprod_UniId.DefaultValue = CType(0, Integer)
            Me.columnins_client_TechId.DefaultValue = CType(0, Integer)
            Me.columnins_PaybackNumber.DefaultValue = CType("", String)
            Me.columnins_insinv_UniId.DefaultValue = CType(0, Integer)
            Me.columnins_cashrec_UniId.DefaultValue = CType(0, Integer)
            Me.columnins_LengthenNumber.DefaultValue = CType("", String)
            Me.columnins_Number.DefaultValue = CType("", String)
            Me.columnins_ClientName.DefaultValue = CType("", String)
            Me.columnins_ClientPostCode.DefaultValue = CType("", String)
            Me.columnins_ClientCity.DefaultValue = CType("", String)
            Me.columnins_ClientAddress.DefaultValue = CType("", String)
            Me.columnins_ClientCountry_UniId.DefaultValue = CType(0, Integer)
            ' CType(0, Boolean) evaluates to False, so each flag column starts out False.
            Me.columnins_Manual.DefaultValue = CType(0, Boolean)
            Me.columnins_Price.DefaultValue = CType(0, Decimal)
            Me.columnins_PriceBase.DefaultValue = CType(0, Decimal)
            Me.columnins_Comment.DefaultValue = CType("", String)
            Me.columnins_Storno.DefaultValue = CType(0, Boolean)
            Me.columnins_Printed.DefaultValue = CType(0, Boolean)
            ' The Byte defaults are 0 within the column's 0 to 255 range.
            Me.columnins_PrintCount.DefaultValue = CType(0, System.Byte)
            Me.columnins_SheetNumber.DefaultValue = CType("", String)
            Me.columnins_Strength.DefaultValue = CType(0, System.Byte)
            Me.columnins_Strength65.DefaultValue = CType(0, System.Byte)
            Me.columnins_Group.DefaultValue = CType(0, Boolean)
            Me.columnins_PayBack.DefaultValue = CType(0, Boolean)
            Me.columnins_Destination.DefaultValue = CType("", String)
            Me.columnins_Lengthen.DefaultValue = CType(0, Boolean)
            Me.columnins_PositionNumber.DefaultValue = CType("", String)
            Me.columnins_pass_TechId.DefaultValue = CType(0, Integer)
            Me.columnins_geo_UniId.DefaultValue = CType(0, Integer)
            Me.columnins_CarPlate.DefaultValue = CType("", String)
            Me.columnins_Paybacked.DefaultValue = CType(0, Boolean)
            Me.columncashrec_Number.DefaultValue = CType("", String)
            Me.columnselected.DefaultValue = CType(0, Boolean)
            Me.columnmainpassanger.DefaultValue = CType("", String)
            Me.columninsinv_Number.DefaultValue = CType("", String)
            Me.columnins_FlightNumber.DefaultValue = CType("", String)
            Me.columnins_FlightTicketNumber.DefaultValue = CType("", String)
            Me.columnins_Imported.DefaultValue = CType("", String)
            Me.columnres_TechId.DefaultValue = CType(0, Integer)
            Me.columnres_Number.DefaultValue = CType("", String)
        End Sub

        ''' <summary>
        ''' Creates a detached row with defaults and a fresh key. The row is not in Rows until it is
        ''' passed to Rows.Add, so FindByins_UniId cannot see it and no Add events fire yet.
        ''' </summary>
        Public Function NewisvInsurancePolicyRow() As isvInsurancePolicyRow
            Return CType(Me.NewRow, isvInsurancePolicyRow)
        End Function

        ''' <summary>
        ''' DataTable calls this for each row it creates, including rows made by NewRow and rows
        ''' loaded from data. This makes the typed casts elsewhere in the table valid.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New isvInsurancePolicyRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base DataTable which row class this table holds.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(isvInsurancePolicyRow)
        End Function

        ''' <summary>
        ''' The base handler runs first, so the standard RowChanged event is raised before the typed
        ''' one. The typed event carries the same row, cast to the typed class, and the same action,
        ''' such as Add or Change.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent isvInsurancePolicyRowChanged(Me, New isvInsurancePolicyRowChangeEvent(CType(e.Row, isvInsurancePolicyRow), e.Action))
        End Sub

        ''' <summary>
        ''' Same ordering as OnRowChanged, but raised before the add or edit takes effect.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent isvInsurancePolicyRowChanging(Me, New isvInsurancePolicyRowChangeEvent(CType(e.Row, isvInsurancePolicyRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised after a row is deleted. Reading the typed properties of that row now fails
        ''' because its current values are gone, so handlers should rely only on the row reference
        ''' and the action.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent isvInsurancePolicyRowDeleted(Me, New isvInsurancePolicyRowChangeEvent(CType(e.Row, isvInsurancePolicyRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised before the deletion, while the row's values can still be read. The base event
        ''' comes first and the typed event second.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent isvInsurancePolicyRowDeleting(Me, New isvInsurancePolicyRowChangeEvent(CType(e.Row, isvInsurancePolicyRow), e.Action))
        End Sub

        ''' <summary>
        ''' Removes the row outright and detaches it, like Delete followed by AcceptChanges. Unlike
        ''' Delete, it leaves no pending deletion behind for later change tracking.
        ''' </summary>
        Public Sub RemoveisvInsurancePolicyRow(ByVal row As isvInsurancePolicyRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class isvInsurancePolicyRow
        Inherits DataRow

        ''' <summary>
        ''' Typed reference to the owning table, cached once so each property reaches the column
        ''' objects without casting Me.Table on every access.
        ''' </summary>
        Private tableisvInsurancePolicy As isvInsurancePolicyDataTable

        ''' <summary>
        ''' Friend keeps code outside the assembly from constructing rows directly, so rows come
        ''' through the table's NewRowFromBuilder.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Me.Table is usable here because the base constructor has already bound the row to
            ' the builder's table.
            Me.tableisvInsurancePolicy = CType(Me.Table, isvInsurancePolicyDataTable)
        End Sub

        Public Property ins_UniId() As Integer
            Get
                Return CType(Me(Me.tableisvInsurancePolicy.ins_UniIdColumn), Integer)
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableisvInsurancePolicy.ins_UniIdColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Each guarded getter follows this pattern. A DBNull value fails the conversion with
        ''' InvalidCastException, which is rethrown as a StrongTypingException with the original as
        ''' its inner exception. Rows from NewisvInsurancePolicyRow hold the default 0 here, so the
        ''' error comes up when DBNull is loaded or written explicitly.
        ''' </summary>
        Public Property ins_user_TechId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableisvInsurancePolicy.ins_user_TechIdColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                ' Writing through the indexer on an attached row raises the table's changing and
                ' changed handlers with the Change action. Inside BeginEdit, those handlers wait
                ' until EndEdit.
                Me(Me.tableisvInsurancePolicy.ins_user_TechIdColumn) = Value
            End Set
        End Property

        Public Property ins_office_TechId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableisvInsurancePolicy.ins_office_TechIdColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableisvInsurancePolicy.ins_office_TechIdColumn) = Value
            End Set
        End Property

        Public Property ins_insprod_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableisvInsurancePolicy.ins_insprod_UniIdColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableisvInsurancePolicy.ins_insprod_UniIdColumn) = Value
            End Set
        End Property

        Public Property ins_client_TechId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableisvInsurancePolicy.ins_client_TechIdColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableisvInsurancePolicy.ins_client_TechIdColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' String getters follow the same rule. A DBNull value cannot be converted to String here,
        ''' so the getter raises StrongTypingException instead of returning Nothing or an empty
        ''' string. The empty-string column default keeps new rows out of that case.
        ''' </summary>
        Public Property ins_PaybackNumber() As String
            Get
                Try
                    Return CType(Me(Me.tableisvInsurancePolicy.ins_PaybackNumberColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableisvInsurancePolicy.ins_PaybackNumberColumn) = Value
            End Set
        End Property

        Public Property ins_insinv_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableisvInsurancePolicy.ins_insinv_UniIdColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableisvInsurancePolicy.ins_insinv_UniIdColumn) = Value
            End Set
        End Property

        Public Property ins_cashrec_UniId() As Integer
            Get
                Try
                    Return CType(Me(Me.tableisvInsurancePolicy.ins_cashrec_UniIdColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableisvInsurancePolicy.ins_cashrec_UniIdColumn) = Value
            End Set
        End Property

        Public Property ins_LengthenNumber() As String
            Get
                Try
                    Return CType(Me(Me.tableisvInsurancePolicy.ins_LengthenNumberColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableisvInsurancePolicy.ins_LengthenNumberColumn) = Value
            End Set
        End Property

        ''' <summary>
        ''' Reads and writes the same column that AddisvInsurancePolicyRow fills at ItemArray index
        ''' 9. Its default is an empty string, so a new row reads back "" here rather than raising
        ''' an error.
        ''' </summary>
        Public Property ins_Number() As String
            Get
                Try
                    Return CType(Me(Me.tableisvInsurancePolicy.ins_NumberColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableisvInsurancePolicy.ins_NumberColumn) = Value
            End Set
        End Property

    End Class

End Class
