' Defines a strongly typed table of 42 columns for report records keyed by an integer identifier,
' and a row class that exposes those columns as typed properties. InitClass builds the columns in
' a fixed order and sets the key constraint, auto-numbering and defaults, while InitVars rebinds
' the cached column fields by name, which Clone depends on. Rows created by the table go through
' NewRowFromBuilder, so they are istUniqueReportRow instances that the typed events and the
' enumerator can cast. AddistUniqueReportRow fills a row positionally, so its argument order is
' tied to the column order in InitClass.
Option Strict Off
Option Explicit On

Partial Public Class UniqueReportDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class istUniqueReportDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Adds a fully populated row in one call and returns it; the 41 arguments cover every
        ''' column except the key, in the same order the columns are created in InitClass, and the
        ''' three count arguments are Byte so each is limited to 0 through 255.
        ''' </summary>
        Public Overloads Function AddistUniqueReportRow( _
                    ByVal unirep_SysActive As Boolean,  _
                    ByVal unirep_unireptype_UniId As Integer,  _
                    ByVal unirep_resstat_UniId As Integer,  _
                    ByVal unirep_user_TechId As Integer,  _
                    ByVal unirep_office_TechId As Integer,  _
                    ByVal unirep_res_TechId As Integer,  _
                    ByVal unirep_country_UniId As Integer,  _
                    ByVal unirep_PassCountry_UniId As Integer,  _
                    ByVal unirep_language_UniId As Integer,  _
                    ByVal unirep_pass_UniId As Integer,  _
                    ByVal unirep_client_UniId As Integer,  _
                    ByVal unirep_Number As String,  _
                    ByVal unirep_ProgramName As String,  _
                    ByVal unirep_TripFrom As Date,  _
                    ByVal unirep_TripTo As Date,  _
                    ByVal unirep_PositionNumber As String,  _
                    ByVal unirep_Name As String,  _
                    ByVal unirep_PostCode As String,  _
                    ByVal unirep_City As String,  _
                    ByVal unirep_Address As String,  _
                    ByVal unirep_Email As String,  _
                    ByVal unirep_Headcount As Byte,  _
                    ByVal unirep_Comment As String,  _
                    ByVal unirep_Date As Date,  _
                    ByVal unirep_Printed As Boolean,  _
                    ByVal unirep_PassName As String,  _
                    ByVal unirep_PassPostCode As String,  _
                    ByVal unirep_PassCity As String,  _
                    ByVal unirep_PassAddress As String,  _
                    ByVal unirep_PassEmail As String,  _
                    ByVal unirep_Fax As String,  _
                    ByVal unirep_PassFax As String,  _
                    ByVal unirep_Telephone As String,  _
                    ByVal unirep_PassTelephone As String,  _
                    ByVal unirep_ChildCount As Byte,  _
                    ByVal unirep_Infantcount As Byte,  _
                    ByVal unirep_Services As String,  _
                    ByVal unirep_ReservationNumber As String,  _
                    ByVal Ugyeletitel As String,  _
                    ByVal unirep_ClientAgent_TechId As Integer,  _
                    ByVal res_Number As String) As istUniqueReportRow
            Dim rowistUniqueReportRow As istUniqueReportRow = CType(Me.NewRow,istUniqueReportRow)
            ' The array is positional: slot 0 is the key column and is left as Nothing so the row
            ' keeps the key it got from NewRow, and slots 1 to 41 map onto the remaining columns
            ' in InitClass order, so inserting a column there means inserting an argument at the
            ' same position here.
            Dim columnValuesArray() As Object = New Object() {Nothing, unirep_SysActive, unirep_unireptype_UniId, unirep_resstat_UniId, unirep_user_TechId, unirep_office_TechId, unirep_res_TechId, unirep_country_UniId, unirep_PassCountry_UniId, unirep_language_UniId, unirep_pass_UniId, unirep_client_UniId, unirep_Number, unirep_ProgramName, unirep_TripFrom, unirep_TripTo, unirep_PositionNumber, unirep_Name, unirep_PostCode, unirep_City, unirep_Address, unirep_Email, unirep_Headcount, unirep_Comment, unirep_Date, unirep_Printed, unirep_PassName, unirep_PassPostCode, unirep_PassCity, unirep_PassAddress, unirep_PassEmail, unirep_Fax, unirep_PassFax, unirep_Telephone, unirep_PassTelephone, unirep_ChildCount, unirep_Infantcount, unirep_Services, unirep_ReservationNumber, Ugyeletitel, unirep_ClientAgent_TechId, res_Number}
            ' Assigning the whole array overwrites every non-key column at once, so the defaults
            ' set in InitClass have no effect on rows built through this method.
            rowistUniqueReportRow.ItemArray = columnValuesArray
            ' Adding the row is what enforces the unique key constraint; a duplicate key raises an
            ' exception here and the row is not returned.
            Me.Rows.Add(rowistUniqueReportRow)
            Return rowistUniqueReportRow
        End Function
        
        ''' <summary>
        ''' Looks a row up by its key through the primary key set up in InitClass; when no row has
        ''' that key the result is Nothing rather than an exception.
        ''' </summary>
        Public Function FindByunirep_UniId(ByVal unirep_UniId As Integer) As istUniqueReportRow
            ' Rows.Find needs a primary key on the table, which the UniqueConstraint created with
            ' its primary-key flag set provides; the single-element array matches the one key
            ' column.
            Return CType(Me.Rows.Find(New Object() {unirep_UniId}),istUniqueReportRow)
        End Function
        
        ''' <summary>
        ''' Enumerates the underlying row collection, so a For Each over the table yields its rows,
        ''' which can be cast to istUniqueReportRow.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' Copies the table's structure without its rows and returns a table whose typed column
        ''' fields point at its own columns.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone builds the new instance through CreateInstance, which is why the cast
            ' to this typed table succeeds.
            Dim cln As istUniqueReportDataTable = CType(MyBase.Clone,istUniqueReportDataTable)
            ' Without this rebinding the clone's cached column fields would not refer to the
            ' clone's own columns, and the typed row properties would read the wrong columns or
            ' fail.
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Gives DataTable's cloning and copying machinery a way to create this typed class instead
        ''' of a plain DataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New istUniqueReportDataTable
        End Function
        
        ''' <summary>
        ''' Re-points each cached column field at the column of the same name in the current column
        ''' collection; a name that is missing leaves its field as Nothing, so names here must match
        ''' the ones in InitClass exactly.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnunirep_UniId = MyBase.Columns("unirep_UniId")
            Me.columnunirep_SysActive = MyBase.Columns("unirep_SysActive")
            Me.columnunirep_unireptype_UniId = MyBase.Columns("unirep_unireptype_UniId")
            Me.columnunirep_resstat_UniId = MyBase.Columns("unirep_resstat_UniId")
            Me.columnunirep_user_TechId = MyBase.Columns("unirep_user_TechId")
            Me.columnunirep_office_TechId = MyBase.Columns("unirep_office_TechId")
            Me.columnunirep_res_TechId = MyBase.Columns("unirep_res_TechId")
            Me.columnunirep_country_UniId = MyBase.Columns("unirep_country_UniId")
            Me.columnunirep_PassCountry_UniId = MyBase.Columns("unirep_PassCountry_UniId")
            Me.columnunirep_language_UniId = MyBase.Columns("unirep_language_UniId")
            Me.columnunirep_pass_UniId = MyBase.Columns("unirep_pass_UniId")
            Me.columnunirep_client_UniId = MyBase.Columns("unirep_client_UniId")
            Me.columnunirep_Number = MyBase.Columns("unirep_Number")
            Me.columnunirep_ProgramName = MyBase.Columns("unirep_ProgramName")
            Me.columnunirep_TripFrom = MyBase.Columns("unirep_TripFrom")
            Me.columnunirep_TripTo = MyBase.Columns("unirep_TripTo")
            Me.columnunirep_PositionNumber = MyBase.Columns("unirep_PositionNumber")
            Me.columnunirep_Name = MyBase.Columns("unirep_Name")
            Me.columnunirep_PostCode = MyBase.Columns("unirep_PostCode")
            Me.columnunirep_City = MyBase.Columns("unirep_City")
            Me.columnunirep_Address = MyBase.Columns("unirep_Address")
            Me.columnunirep_Email = MyBase.Columns("unirep_Email")
            Me.columnunirep_Headcount = MyBase.Columns("unirep_Headcount")
            Me.columnunirep_Comment = MyBase.Columns("unirep_Comment")
            Me.columnunirep_Date = MyBase.Columns("unirep_Date")
            Me.columnunirep_Printed = MyBase.Columns("unirep_Printed")
            Me.columnunirep_PassName = MyBase.Columns("unirep_PassName")
            Me.columnunirep_PassPostCode = MyBase.Columns("unirep_PassPostCode")
            Me.columnunirep_PassCity = MyBase.Columns("unirep_PassCity")
            Me.columnunirep_PassAddress = MyBase.Columns("unirep_PassAddress")
            Me.columnunirep_PassEmail = MyBase.Columns("unirep_PassEmail")
            Me.columnunirep_Fax = MyBase.Columns("unirep_Fax")
            Me.columnunirep_PassFax = MyBase.Columns("unirep_PassFax")
            Me.columnunirep_Telephone = MyBase.Columns("unirep_Telephone")
            Me.columnunirep_PassTelephone = MyBase.Columns("unirep_PassTelephone")
            Me.columnunirep_ChildCount = MyBase.Columns("unirep_ChildCount")
            Me.columnunirep_Infantcount = MyBase.Columns("unirep_Infantcount")
            Me.columnunirep_Services = MyBase.Columns("unirep_Services")
            Me.columnunirep_ReservationNumber = MyBase.Columns("unirep_ReservationNumber")
            Me.columnUgyeletitel = MyBase.Columns("Ugyeletitel")
            Me.columnunirep_ClientAgent_TechId = MyBase.Columns("unirep_ClientAgent_TechId")
            Me.columnres_Number = MyBase.Columns("res_Number")
        End Sub
        
        ''' <summary>
        ''' Builds the schema: each column is created and added in turn, so this order fixes the
        ''' column positions that AddistUniqueReportRow relies on, and the constraint and column
        ''' settings follow once all columns exist.
        ''' </summary>
        Private Sub InitClass()
            ' The key column comes first, which is why slot 0 of the array in
            ' AddistUniqueReportRow is left empty for it.
            Me.columnunirep_UniId = New Global.System.Data.DataColumn("unirep_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunirep_UniId)
            Me.columnunirep_SysActive = New Global.System.Data.DataColumn("unirep_SysActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunirep_SysActive)
            Me.columnunirep_unireptype_UniId = New Global.System.Data.DataColumn("unirep_unireptype_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunirep_unireptype_UniId)
            Me.columnunirep_resstat_UniId = New Global.System.Data.DataColumn("unirep_resstat_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunirep_resstat_UniId)
            Me.columnunirep_user_TechId = New Global.System.Data.DataColumn("unirep_user_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunirep_user_TechId)
            Me.columnunirep_office_TechId = New Global.System.Data.DataColumn("unirep_office_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunirep_office_TechId)
            Me.columnunirep_res_TechId = New Global.System.Data.DataColumn("unirep_res_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunirep_res_TechId)
            Me.columnunirep_country_UniId = New Global.System.Data.DataColumn("unirep_country_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunirep_country_UniId)
            Me.columnunirep_PassCountry_UniId = New Global.System.Data.DataColumn("unirep_PassCountry_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunirep_PassCountry_UniId)
            Me.columnunirep_language_UniId = New Global.System.Data.DataColumn("unirep_language_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunirep_language_UniId)
            Me.columnunirep_pass_UniId = New Global.System.Data.DataColumn("unirep_pass_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunirep_pass_UniId)
            Me.columnunirep_client_UniId = New Global.System.Data.DataColumn("unirep_client_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunirep_client_UniId)
            Me.columnunirep_Number = New Global.System.Data.DataColumn("unirep_Number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunirep_Number)
            Me.columnunirep_ProgramName = New Global.System.Data.DataColumn("unirep_ProgramName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunirep_ProgramName)
            ' The two trip date columns and the report date column get no default, so a row made
            ' with NewistUniqueReportRow holds DBNull in them until they are set.
            Me.columnunirep_TripFrom = New Global.System.Data.DataColumn("unirep_TripFrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunirep_TripFrom)
            Me.columnunirep_TripTo = New Global.System.Data.DataColumn("unirep_TripTo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunirep_TripTo)
            Me.columnunirep_PositionNumber = New Global.System.Data.DataColumn("unirep_PositionNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunirep_PositionNumber)
            Me.columnunirep_Name = New Global.System.Data.DataColumn("unirep_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunirep_Name)
            Me.columnunirep_PostCode = New Global.System.Data.DataColumn("unirep_PostCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunirep_PostCode)
            Me.columnunirep_City = New Global.System.Data.DataColumn("unirep_City", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunirep_City)
            Me.columnunirep_Address = New Global.System.Data.DataColumn("unirep_Address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunirep_Address)
            Me.columnunirep_Email = New Global.System.Data.DataColumn("unirep_Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunirep_Email)
            ' Headcount, child count and infant count are Byte columns, so any value stored in
            ' them must fit 0 through 255.
            Me.columnunirep_Headcount = New Global.System.Data.DataColumn("unirep_Headcount", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunirep_Headcount)
            Me.columnunirep_Comment = New Global.System.Data.DataColumn("unirep_Comment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunirep_Comment)
            Me.columnunirep_Date = New Global.System.Data.DataColumn("unirep_Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunirep_Date)
            Me.columnunirep_Printed = New Global.System.Data.DataColumn("unirep_Printed", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunirep_Printed)
            Me.columnunirep_PassName = New Global.System.Data.DataColumn("unirep_PassName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunirep_PassName)
            Me.columnunirep_PassPostCode = New Global.System.Data.DataColumn("unirep_PassPostCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunirep_PassPostCode)
            Me.columnunirep_PassCity = New Global.System.Data.DataColumn("unirep_PassCity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunirep_PassCity)
            Me.columnunirep_PassAddress = New Global.System.Data.DataColumn("unirep_PassAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunirep_PassAddress)
            Me.columnunirep_PassEmail = New Global.System.Data.DataColumn("unirep_PassEmail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunirep_PassEmail)
            Me.columnunirep_Fax = New Global.System.Data.DataColumn("unirep_Fax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunirep_Fax)
            Me.columnunirep_PassFax = New Global.System.Data.DataColumn("unirep_PassFax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunirep_PassFax)
            Me.columnunirep_Telephone = New Global.System.Data.DataColumn("unirep_Telephone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunirep_Telephone)
            Me.columnunirep_PassTelephone = New Global.System.Data.DataColumn("unirep_PassTelephone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunirep_PassTelephone)
            Me.columnunirep_ChildCount = New Global.System.Data.DataColumn("unirep_ChildCount", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunirep_ChildCount)
            Me.columnunirep_Infantcount = New Global.System.Data.DataColumn("unirep_Infantcount", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunirep_Infantcount)
            Me.columnunirep_Services = New Global.System.Data.DataColumn("unirep_Services", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunirep_Services)
            Me.columnunirep_ReservationNumber = New Global.System.Data.DataColumn("unirep_ReservationNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunirep_ReservationNumber)
            Me.columnUgyeletitel = New Global.System.Data.DataColumn("Ugyeletitel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUgyeletitel)
            Me.columnunirep_ClientAgent_TechId = New Global.System.Data.DataColumn("unirep_ClientAgent_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunirep_ClientAgent_TechId)
            Me.columnres_Number = New Global.System.Data.DataColumn("res_Number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_Number)
            ' The True argument makes this constraint the table's primary key as well as a
            ' uniqueness rule, which FindByunirep_UniId depends on.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnunirep_UniId}, true))
            ' Rows added locally are numbered by the table itself, so new rows need no key from
            ' the caller.
            Me.columnunirep_UniId.AutoIncrement = true
            ' Seed -1 and step -1 give new rows the keys -1, -2, -3 and so on, negative values
            ' that stay apart from any positive keys loaded into the table.
            Me.columnunirep_UniId.AutoIncrementSeed = -1
            Me.columnunirep_UniId.AutoIncrementStep = -1
            ' Together with the read-only and unique flags this makes the key required, fixed once
            ' the row is stored, and distinct across rows.
            Me.columnunirep_UniId.AllowDBNull = false
            Me.columnunirep_UniId.ReadOnly = true
            Me.columnunirep_UniId.Unique = true
            ' Defaults apply only to rows created with NewRow or NewistUniqueReportRow that are
            ' then left unset; the type, user, office, report date and reservation number columns
            ' have none and start as DBNull.
            Me.columnunirep_SysActive.DefaultValue = true
            Me.columnunirep_resstat_UniId.DefaultValue = 1
            Me.columnunirep_res_TechId.DefaultValue = 0
            Me.columnunirep_country_UniId.DefaultValue = 1
            Me.columnunirep_PassCountry_UniId.DefaultValue = 1
            Me.columnunirep_language_UniId.DefaultValue = 1
            Me.columnunirep_pass_UniId.DefaultValue = 0
            Me.columnunirep_client_UniId.DefaultValue = 0
            ' String columns default to an empty string rather than DBNull, so their typed getters
            ' return an empty string on a fresh row instead of throwing.
            Me.columnunirep_Number.DefaultValue = ""
            Me.columnunirep_ProgramName.DefaultValue = ""
            Me.columnunirep_PositionNumber.DefaultValue = ""
            Me.columnunirep_Name.DefaultValue = ""
            Me.columnunirep_PostCode.DefaultValue = ""
            Me.columnunirep_City.DefaultValue = ""
            Me.columnunirep_Address.DefaultValue = ""
            Me.columnunirep_Email.DefaultValue = ""
            ' The integer 1 is stored as the Byte column's default, so a fresh row counts one
            ' person while the child and infant counts start at 0.
            Me.columnunirep_Headcount.DefaultValue = 1
            Me.columnunirep_Comment.DefaultValue = ""
            Me.columnunirep_Printed.DefaultValue = false
            Me.columnunirep_PassName.DefaultValue = ""
            Me.columnunirep_PassPostCode.DefaultValue = ""
            Me.columnunirep_PassCity.DefaultValue = ""
            Me.columnunirep_PassAddress.DefaultValue = ""
            Me.columnunirep_PassEmail.DefaultValue = ""
            Me.columnunirep_Fax.DefaultValue = ""
            Me.columnunirep_PassFax.DefaultValue = ""
            Me.columnunirep_Telephone.DefaultValue = ""
            Me.columnunirep_PassTelephone.DefaultValue = ""
            Me.columnunirep_ChildCount.DefaultValue = 0
            Me.columnunirep_Infantcount.DefaultValue = 0
            Me.columnunirep_Services.DefaultValue = ""
            Me.columnUgyeletitel.DefaultValue = ""
            Me.columnunirep_ClientAgent_TechId.DefaultValue = 0
            Me.columnres_Number.DefaultValue = ""
        End Sub
        
        ''' <summary>
        ''' Returns a detached row with defaults and the next key filled in; it only joins the table
        ''' once passed to Rows.Add.
        ''' </summary>
        Public Function NewistUniqueReportRow() As istUniqueReportRow
            Return CType(Me.NewRow,istUniqueReportRow)
        End Function
        
        ''' <summary>
        ''' Called by the base table whenever it needs a row object, so every row this table creates
        ''' is an istUniqueReportRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New istUniqueReportRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base table which row class it holds, matching what NewRowFromBuilder builds.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(istUniqueReportRow)
        End Function
        
        ''' <summary>
        ''' Each of the four overrides first lets the base class raise its untyped event and then
        ''' raises the typed counterpart with the same row and action.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' The cast holds because the table's rows come from NewRowFromBuilder.
            RaiseEvent istUniqueReportRowChanged(Me, New istUniqueReportRowChangeEvent(CType(e.Row,istUniqueReportRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised before a change is committed, so a handler here runs while the row still holds
        ''' its old values.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent istUniqueReportRowChanging(Me, New istUniqueReportRowChangeEvent(CType(e.Row,istUniqueReportRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised after the row has been marked deleted, so reading its current values in a handler
        ''' is no longer possible.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent istUniqueReportRowDeleted(Me, New istUniqueReportRowChangeEvent(CType(e.Row,istUniqueReportRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised before deletion, while the row's values can still be read.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent istUniqueReportRowDeleting(Me, New istUniqueReportRowChangeEvent(CType(e.Row,istUniqueReportRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection entirely instead of marking it deleted,
        ''' so nothing records the deletion for a later save to the database.
        ''' </summary>
        Public Sub RemoveistUniqueReportRow(ByVal row As istUniqueReportRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class istUniqueReportRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Cached once in the constructor so that every property can reach the typed column fields
        ''' without casting Table again.
        ''' </summary>
        Private tableistUniqueReport As istUniqueReportDataTable
        
        ''' <summary>
        ''' Only called through NewRowFromBuilder, where the builder links the row to its table
        ''' before the cast below.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableistUniqueReport = CType(Me.Table,istUniqueReportDataTable)
        End Sub
        
        Public Property unirep_UniId() As Integer
            Get
                Return CType(Me(Me.tableistUniqueReport.unirep_UniIdColumn),Integer)
            End Get
            Set
                ' The column is read-only, so changing the key of a row already stored in the
                ' table is rejected by DataRow.
                Me(Me.tableistUniqueReport.unirep_UniIdColumn) = value
            End Set
        End Property
        
        Public Property unirep_SysActive() As Boolean
            Get
                ' A DBNull value cannot be converted to Boolean, so the InvalidCastException from
                ' the conversion is the signal that the field is empty.
                Try 
                    Return CType(Me(Me.tableistUniqueReport.unirep_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    ' The original cast failure is kept as the inner exception; callers see a
                    ' StrongTypingException whenever they read an unset field through this
                    ' property.
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing a value replaces any DBNull in the column; this property offers no way
                ' to put DBNull back.
                Me(Me.tableistUniqueReport.unirep_SysActiveColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This column has no default in InitClass, so reading it on a row made with
        ''' NewistUniqueReportRow throws until it has been assigned.
        ''' </summary>
        Public Property unirep_unireptype_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistUniqueReport.unirep_unireptype_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistUniqueReport.unirep_unireptype_UniIdColumn) = value
            End Set
        End Property
        
        Public Property unirep_resstat_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistUniqueReport.unirep_resstat_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistUniqueReport.unirep_resstat_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The user and office identifiers also have no default, so the same throw-until-set rule
        ''' applies to both.
        ''' </summary>
        Public Property unirep_user_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistUniqueReport.unirep_user_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistUniqueReport.unirep_user_TechIdColumn) = value
            End Set
        End Property
        
        Public Property unirep_office_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistUniqueReport.unirep_office_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistUniqueReport.unirep_office_TechIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Defaults to 0 in InitClass, so a fresh row reads 0 here rather than throwing.
        ''' </summary>
        Public Property unirep_res_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistUniqueReport.unirep_res_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistUniqueReport.unirep_res_TechIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Country, passenger country and language all default to 1 in InitClass, so each reads 1
        ''' on a fresh row until overwritten.
        ''' </summary>
        Public Property unirep_country_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistUniqueReport.unirep_country_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistUniqueReport.unirep_country_UniIdColumn) = value
            End Set
        End Property
        
        Public Property unirep_PassCountry_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistUniqueReport.unirep_PassCountry_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistUniqueReport.unirep_PassCountry_UniIdColumn) = value
            End Set
        End Property
        
        Public Property unirep_language_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistUniqueReport.unirep_language_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistUniqueReport.unirep_language_UniIdColumn) = value
            End Set
        End Property
        
        Public Property unirep_pass_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistUniqueReport.unirep_pass_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistUniqueReport.unirep_pass_UniIdColumn) = value
            End Set
        End Property
        
        Public Property unirep_client_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableistUniqueReport.unirep_client_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistUniqueReport.unirep_client_UniIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String getters wrap the conversion the same way because converting DBNull to String
        ''' throws InvalidCastException in Visual Basic, so a null loaded from a data source
        ''' surfaces as StrongTypingException here.
        ''' </summary>
        Public Property unirep_Number() As String
            Get
                Try 
                    Return CType(Me(Me.tableistUniqueReport.unirep_NumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistUniqueReport.unirep_NumberColumn) = value
            End Set
        End Property
        
        Public Property unirep_ProgramName() As String
            Get
                Try 
                    Return CType(Me(Me.tableistUniqueReport.unirep_ProgramNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistUniqueReport.unirep_ProgramNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The trip dates have no default, so reading this on a row that never received a value
        ''' throws; rows built by AddistUniqueReportRow always have one, because Date arguments
        ''' cannot be Nothing.
        ''' </summary>
        Public Property unirep_TripFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableistUniqueReport.unirep_TripFromColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistUniqueReport.unirep_TripFromColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing here compares the end date with the start date; any ordering between the two is
        ''' left to the code that sets them.
        ''' </summary>
        Public Property unirep_TripTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableistUniqueReport.unirep_TripToColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistUniqueReport.unirep_TripToColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Defaults to an empty string, so this getter throws only when DBNull was stored, such as
        ''' by loading a null value from a data source.
        ''' </summary>
        Public Property unirep_PositionNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableistUniqueReport.unirep_PositionNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableistUniqueReport.unirep_PositionNumberColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
