Partial Public Class PrintViewDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class isvPassengerListWithAvailDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Function AddisvPassengerListWithAvailRow(ByVal prog_UniId As Integer, ByVal prog_Name As String, ByVal respass_UniId As Integer, ByVal res_program_UniId As Integer, ByVal res_catalog_UniId As Integer, ByVal respass_Name As String, ByVal respass_DateOfBirth As Date, ByVal respass_Main As Boolean, ByVal resturn_UniId As Integer, ByVal resturn_SysActive As Boolean, ByVal resturn_res_TechId As Integer, ByVal resturn_Name As String, ByVal resturn_DateFrom As Date, ByVal resturn_DateTo As Date, ByVal resturn_HeadCount As Integer, ByVal respassturn_UniId As Integer, ByVal respassturn_SysActive As Boolean, ByVal respassturn_res_TechId As Integer, ByVal respassturn_respass_UniId As Integer, ByVal respassturn_resturn_UniId As Integer, ByVal respassturn_accom_UniId As Integer, ByVal respassturn_roomtype_UniId As Integer, ByVal respassturn_supply_UniId As Integer, ByVal respassturn_transtype_UniId As Integer, ByVal roomtype_Name As String, ByVal supply_UniId As Integer, ByVal supply_SysActive As Boolean, ByVal supply_NameHun As String, ByVal supply_NameEng As String, ByVal supply_NameGer As String, ByVal supply_Code As String, ByVal accom_Name As String, ByVal accom_UniId As Integer, ByVal transtype_Name As String, ByVal transtype_UniId As Integer, ByVal res_Adult As Byte, ByVal res_Child As Byte, ByVal res_Infant As Byte, ByVal res_Number As String, ByVal res_DateFrom As Date, ByVal res_DateTo As Date, ByVal client_TechId As Integer, ByVal client_Name As String, ByVal city_UniId As Integer, ByVal city_Name As String, ByVal TurnDate As String, ByVal country_UniId As Integer, ByVal country_NameHun As String, ByVal region_UniId As Integer, ByVal region_Name As String, ByVal roomtype_ForeignName As String, ByVal transtype_NameEng As String, ByVal TurnCount As Integer, ByVal Foglalas As String, ByVal Szallas As Integer, ByVal resdet_DateFrom As Date, ByVal resdet_DateTo As Date, ByVal PostAddress As String, ByVal InvoiceAddress As String, ByVal HomeAddress As String, ByVal HomePhone As String, ByVal MobilePhone As String, ByVal res_resstat_UniId As Integer) As isvPassengerListWithAvailRow
            Dim rowisvPassengerListWithAvailRow As isvPassengerListWithAvailRow = CType(Me.NewRow,isvPassengerListWithAvailRow)
            Dim columnValuesArray() As Object = New Object() {prog_UniId, prog_Name, respass_UniId, res_program_UniId, res_catalog_UniId, respass_Name, respass_DateOfBirth, respass_Main, resturn_UniId, resturn_SysActive, resturn_res_TechId, resturn_Name, resturn_DateFrom, resturn_DateTo, resturn_HeadCount, respassturn_UniId, respassturn_SysActive, respassturn_res_TechId, respassturn_respass_UniId, respassturn_resturn_UniId, respassturn_accom_UniId, respassturn_roomtype_UniId, respassturn_supply_UniId, respassturn_transtype_UniId, roomtype_Name, supply_UniId, supply_SysActive, supply_NameHun, supply_NameEng, supply_NameGer, supply_Code, accom_Name, accom_UniId, transtype_Name, transtype_UniId, res_Adult, res_Child, res_Infant, res_Number, res_DateFrom, res_DateTo, client_TechId, client_Name, city_UniId, city_Name, TurnDate, country_UniId, country_NameHun, region_UniId, region_Name, roomtype_ForeignName, transtype_NameEng, TurnCount, Foglalas, Szallas, resdet_DateFrom, resdet_DateTo, PostAddress, InvoiceAddress, HomeAddress, HomePhone, MobilePhone, res_resstat_UniId}
            rowisvPassengerListWithAvailRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowisvPassengerListWithAvailRow)
            Return rowisvPassengerListWithAvailRow
        End Function
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As isvPassengerListWithAvailDataTable = CType(MyBase.Clone,isvPassengerListWithAvailDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New isvPassengerListWithAvailDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnprog_UniId = MyBase.Columns("prog_UniId")
            Me.columnprog_Name = MyBase.Columns("prog_Name")
            Me.columnrespass_UniId = MyBase.Columns("respass_UniId")
            Me.columnres_program_UniId = MyBase.Columns("res_program_UniId")
            Me.columnres_catalog_UniId = MyBase.Columns("res_catalog_UniId")
            Me.columnrespass_Name = MyBase.Columns("respass_Name")
            Me.columnrespass_DateOfBirth = MyBase.Columns("respass_DateOfBirth")
            Me.columnrespass_Main = MyBase.Columns("respass_Main")
            Me.columnresturn_UniId = MyBase.Columns("resturn_UniId")
            Me.columnresturn_SysActive = MyBase.Columns("resturn_SysActive")
            Me.columnresturn_res_TechId = MyBase.Columns("resturn_res_TechId")
            Me.columnresturn_Name = MyBase.Columns("resturn_Name")
            Me.columnresturn_DateFrom = MyBase.Columns("resturn_DateFrom")
            Me.columnresturn_DateTo = MyBase.Columns("resturn_DateTo")
            Me.columnresturn_HeadCount = MyBase.Columns("resturn_HeadCount")
            Me.columnrespassturn_UniId = MyBase.Columns("respassturn_UniId")
            Me.columnrespassturn_SysActive = MyBase.Columns("respassturn_SysActive")
            Me.columnrespassturn_res_TechId = MyBase.Columns("respassturn_res_TechId")
            Me.columnrespassturn_respass_UniId = MyBase.Columns("respassturn_respass_UniId")
            Me.columnrespassturn_resturn_UniId = MyBase.Columns("respassturn_resturn_UniId")
            Me.columnrespassturn_accom_UniId = MyBase.Columns("respassturn_accom_UniId")
            Me.columnrespassturn_roomtype_UniId = MyBase.Columns("respassturn_roomtype_UniId")
            Me.columnrespassturn_supply_UniId = MyBase.Columns("respassturn_supply_UniId")
            Me.columnrespassturn_transtype_UniId = MyBase.Columns("respassturn_transtype_UniId")
            Me.columnroomtype_Name = MyBase.Columns("roomtype_Name")
            Me.columnsupply_UniId = MyBase.Columns("supply_UniId")
            Me.columnsupply_SysActive = MyBase.Columns("supply_SysActive")
            Me.columnsupply_NameHun = MyBase.Columns("supply_NameHun")
            Me.columnsupply_NameEng = MyBase.Columns("supply_NameEng")
            Me.columnsupply_NameGer = MyBase.Columns("supply_NameGer")
            Me.columnsupply_Code = MyBase.Columns("supply_Code")
            Me.columnaccom_Name = MyBase.Columns("accom_Name")
            Me.columnaccom_UniId = MyBase.Columns("accom_UniId")
            Me.columntranstype_Name = MyBase.Columns("transtype_Name")
            Me.columntranstype_UniId = MyBase.Columns("transtype_UniId")
            Me.columnres_Adult = MyBase.Columns("res_Adult")
            Me.columnres_Child = MyBase.Columns("res_Child")
            Me.columnres_Infant = MyBase.Columns("res_Infant")
            Me.columnres_Number = MyBase.Columns("res_Number")
            Me.columnres_DateFrom = MyBase.Columns("res_DateFrom")
            Me.columnres_DateTo = MyBase.Columns("res_DateTo")
            Me.columnclient_TechId = MyBase.Columns("client_TechId")
            Me.columnclient_Name = MyBase.Columns("client_Name")
            Me.columncity_UniId = MyBase.Columns("city_UniId")
            Me.columncity_Name = MyBase.Columns("city_Name")
            Me.columnTurnDate = MyBase.Columns("TurnDate")
            Me.columncountry_UniId = MyBase.Columns("country_UniId")
            Me.columncountry_NameHun = MyBase.Columns("country_NameHun")
            Me.columnregion_UniId = MyBase.Columns("region_UniId")
            Me.columnregion_Name = MyBase.Columns("region_Name")
            Me.columnroomtype_ForeignName = MyBase.Columns("roomtype_ForeignName")
            Me.columntranstype_NameEng = MyBase.Columns("transtype_NameEng")
            Me.columnTurnCount = MyBase.Columns("TurnCount")
            Me.columnFoglalas = MyBase.Columns("Foglalas")
            Me.columnSzallas = MyBase.Columns("Szallas")
            Me.columnresdet_DateFrom = MyBase.Columns("resdet_DateFrom")
            Me.columnresdet_DateTo = MyBase.Columns("resdet_DateTo")
            Me.columnPostAddress = MyBase.Columns("PostAddress")
            Me.columnInvoiceAddress = MyBase.Columns("InvoiceAddress")
            Me.columnHomeAddress = MyBase.Columns("HomeAddress")
            Me.columnHomePhone = MyBase.Columns("HomePhone")
            Me.columnMobilePhone = MyBase.Columns("MobilePhone")
            Me.columnres_resstat_UniId = MyBase.Columns("res_resstat_UniId")
        End Sub
        
        Private Sub InitClass()
            Me.columnprog_UniId = New Global.System.Data.DataColumn("prog_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprog_UniId)
            Me.columnprog_Name = New Global.System.Data.DataColumn("prog_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprog_Name)
            Me.columnrespass_UniId = New Global.System.Data.DataColumn("respass_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrespass_UniId)
            Me.columnres_program_UniId = New Global.System.Data.DataColumn("res_program_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_program_UniId)
            Me.columnres_catalog_UniId = New Global.System.Data.DataColumn("res_catalog_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_catalog_UniId)
            Me.columnrespass_Name = New Global.System.Data.DataColumn("respass_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrespass_Name)
            Me.columnrespass_DateOfBirth = New Global.System.Data.DataColumn("respass_DateOfBirth", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrespass_DateOfBirth)
            Me.columnrespass_Main = New Global.System.Data.DataColumn("respass_Main", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrespass_Main)
            Me.columnresturn_UniId = New Global.System.Data.DataColumn("resturn_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresturn_UniId)
            Me.columnresturn_SysActive = New Global.System.Data.DataColumn("resturn_SysActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresturn_SysActive)
            Me.columnresturn_res_TechId = New Global.System.Data.DataColumn("resturn_res_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresturn_res_TechId)
            Me.columnresturn_Name = New Global.System.Data.DataColumn("resturn_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresturn_Name)
            Me.columnresturn_DateFrom = New Global.System.Data.DataColumn("resturn_DateFrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresturn_DateFrom)
            Me.columnresturn_DateTo = New Global.System.Data.DataColumn("resturn_DateTo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresturn_DateTo)
            Me.columnresturn_HeadCount = New Global.System.Data.DataColumn("resturn_HeadCount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresturn_HeadCount)
            Me.columnrespassturn_UniId = New Global.System.Data.DataColumn("respassturn_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrespassturn_UniId)
            Me.columnrespassturn_SysActive = New Global.System.Data.DataColumn("respassturn_SysActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrespassturn_SysActive)
            Me.columnrespassturn_res_TechId = New Global.System.Data.DataColumn("respassturn_res_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrespassturn_res_TechId)
            Me.columnrespassturn_respass_UniId = New Global.System.Data.DataColumn("respassturn_respass_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrespassturn_respass_UniId)
            Me.columnrespassturn_resturn_UniId = New Global.System.Data.DataColumn("respassturn_resturn_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrespassturn_resturn_UniId)
            Me.columnrespassturn_accom_UniId = New Global.System.Data.DataColumn("respassturn_accom_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrespassturn_accom_UniId)
            Me.columnrespassturn_roomtype_UniId = New Global.System.Data.DataColumn("respassturn_roomtype_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrespassturn_roomtype_UniId)
            Me.columnrespassturn_supply_UniId = New Global.System.Data.DataColumn("respassturn_supply_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrespassturn_supply_UniId)
            Me.columnrespassturn_transtype_UniId = New Global.System.Data.DataColumn("respassturn_transtype_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrespassturn_transtype_UniId)
            Me.columnroomtype_Name = New Global.System.Data.DataColumn("roomtype_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnroomtype_Name)
            Me.columnsupply_UniId = New Global.System.Data.DataColumn("supply_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupply_UniId)
            Me.columnsupply_SysActive = New Global.System.Data.DataColumn("supply_SysActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupply_SysActive)
            Me.columnsupply_NameHun = New Global.System.Data.DataColumn("supply_NameHun", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupply_NameHun)
            Me.columnsupply_NameEng = New Global.System.Data.DataColumn("supply_NameEng", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupply_NameEng)
            Me.columnsupply_NameGer = New Global.System.Data.DataColumn("supply_NameGer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupply_NameGer)
            Me.columnsupply_Code = New Global.System.Data.DataColumn("supply_Code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupply_Code)
            Me.columnaccom_Name = New Global.System.Data.DataColumn("accom_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaccom_Name)
            Me.columnaccom_UniId = New Global.System.Data.DataColumn("accom_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaccom_UniId)
            Me.columntranstype_Name = New Global.System.Data.DataColumn("transtype_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntranstype_Name)
            Me.columntranstype_UniId = New Global.System.Data.DataColumn("transtype_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntranstype_UniId)
            Me.columnres_Adult = New Global.System.Data.DataColumn("res_Adult", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_Adult)
            Me.columnres_Child = New Global.System.Data.DataColumn("res_Child", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_Child)
            Me.columnres_Infant = New Global.System.Data.DataColumn("res_Infant", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_Infant)
            Me.columnres_Number = New Global.System.Data.DataColumn("res_Number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_Number)
            Me.columnres_DateFrom = New Global.System.Data.DataColumn("res_DateFrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_DateFrom)
            Me.columnres_DateTo = New Global.System.Data.DataColumn("res_DateTo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_DateTo)
            Me.columnclient_TechId = New Global.System.Data.DataColumn("client_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_TechId)
            Me.columnclient_Name = New Global.System.Data.DataColumn("client_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclient_Name)
            Me.columncity_UniId = New Global.System.Data.DataColumn("city_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncity_UniId)
            Me.columncity_Name = New Global.System.Data.DataColumn("city_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncity_Name)
            Me.columnTurnDate = New Global.System.Data.DataColumn("TurnDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTurnDate)
            Me.columncountry_UniId = New Global.System.Data.DataColumn("country_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncountry_UniId)
            Me.columncountry_NameHun = New Global.System.Data.DataColumn("country_NameHun", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncountry_NameHun)
            Me.columnregion_UniId = New Global.System.Data.DataColumn("region_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnregion_UniId)
            Me.columnregion_Name = New Global.System.Data.DataColumn("region_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnregion_Name)
            Me.columnroomtype_ForeignName = New Global.System.Data.DataColumn("roomtype_ForeignName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnroomtype_ForeignName)
            Me.columntranstype_NameEng = New Global.System.Data.DataColumn("transtype_NameEng", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntranstype_NameEng)
            Me.columnTurnCount = New Global.System.Data.DataColumn("TurnCount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTurnCount)
            Me.columnFoglalas = New Global.System.Data.DataColumn("Foglalas", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFoglalas)
            Me.columnSzallas = New Global.System.Data.DataColumn("Szallas", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSzallas)
            Me.columnresdet_DateFrom = New Global.System.Data.DataColumn("resdet_DateFrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdet_DateFrom)
            Me.columnresdet_DateTo = New Global.System.Data.DataColumn("resdet_DateTo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnresdet_DateTo)
            Me.columnPostAddress = New Global.System.Data.DataColumn("PostAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPostAddress)
            Me.columnInvoiceAddress = New Global.System.Data.DataColumn("InvoiceAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvoiceAddress)
            Me.columnHomeAddress = New Global.System.Data.DataColumn("HomeAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHomeAddress)
            Me.columnHomePhone = New Global.System.Data.DataColumn("HomePhone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHomePhone)
            Me.columnMobilePhone = New Global.System.Data.DataColumn("MobilePhone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMobilePhone)
            Me.columnres_resstat_UniId = New Global.System.Data.DataColumn("res_resstat_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnres_resstat_UniId)
            Me.columnprog_UniId.AllowDBNull = false
            Me.columnrespass_UniId.AllowDBNull = false
            Me.columnroomtype_Name.ReadOnly = true
            Me.columnTurnDate.ReadOnly = true
            Me.columnroomtype_ForeignName.ReadOnly = true
            Me.columnTurnCount.ReadOnly = true
            Me.columnresdet_DateFrom.ReadOnly = true
            Me.columnresdet_DateTo.ReadOnly = true
            Me.columnPostAddress.ReadOnly = true
            Me.columnInvoiceAddress.ReadOnly = true
            Me.columnHomeAddress.ReadOnly = true
            Me.columnHomePhone.ReadOnly = true
            Me.columnMobilePhone.ReadOnly = true
        End Sub
        
        Public Function NewisvPassengerListWithAvailRow() As isvPassengerListWithAvailRow
            Return CType(Me.NewRow,isvPassengerListWithAvailRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New isvPassengerListWithAvailRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(isvPassengerListWithAvailRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent isvPassengerListWithAvailRowChanged(Me, New isvPassengerListWithAvailRowChangeEvent(CType(e.Row,isvPassengerListWithAvailRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent isvPassengerListWithAvailRowChanging(Me, New isvPassengerListWithAvailRowChangeEvent(CType(e.Row,isvPassengerListWithAvailRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent isvPassengerListWithAvailRowDeleted(Me, New isvPassengerListWithAvailRowChangeEvent(CType(e.Row,isvPassengerListWithAvailRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent isvPassengerListWithAvailRowDeleting(Me, New isvPassengerListWithAvailRowChangeEvent(CType(e.Row,isvPassengerListWithAvailRow), e.Action))
        End Sub
        
        Public Sub RemoveisvPassengerListWithAvailRow(ByVal row As isvPassengerListWithAvailRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class isvPassengerListWithAvailRow
        Inherits Global.System.Data.DataRow
        
        Private tableisvPassengerListWithAvail As isvPassengerListWithAvailDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableisvPassengerListWithAvail = CType(Me.Table,isvPassengerListWithAvailDataTable)
        End Sub
        
        Public Property prog_UniId() As Integer
            Get
                Return CType(Me(Me.tableisvPassengerListWithAvail.prog_UniIdColumn),Integer)
            End Get
            Set
                Me(Me.tableisvPassengerListWithAvail.prog_UniIdColumn) = value
            End Set
        End Property
        
        Public Property prog_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListWithAvail.prog_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListWithAvail.prog_NameColumn) = value
            End Set
        End Property
        
        Public Property respass_UniId() As Integer
            Get
                Return CType(Me(Me.tableisvPassengerListWithAvail.respass_UniIdColumn),Integer)
            End Get
            Set
                Me(Me.tableisvPassengerListWithAvail.respass_UniIdColumn) = value
            End Set
        End Property
        
        Public Property res_program_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListWithAvail.res_program_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListWithAvail.res_program_UniIdColumn) = value
            End Set
        End Property
        
        Public Property res_catalog_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListWithAvail.res_catalog_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListWithAvail.res_catalog_UniIdColumn) = value
            End Set
        End Property
        
        Public Property respass_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListWithAvail.respass_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListWithAvail.respass_NameColumn) = value
            End Set
        End Property
        
        Public Property respass_DateOfBirth() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListWithAvail.respass_DateOfBirthColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListWithAvail.respass_DateOfBirthColumn) = value
            End Set
        End Property
        
        Public Property respass_Main() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListWithAvail.respass_MainColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListWithAvail.respass_MainColumn) = value
            End Set
        End Property
        
        Public Property resturn_UniId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListWithAvail.resturn_UniIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListWithAvail.resturn_UniIdColumn) = value
            End Set
        End Property
        
        Public Property resturn_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListWithAvail.resturn_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListWithAvail.resturn_SysActiveColumn) = value
            End Set
        End Property
        
        Public Property resturn_res_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListWithAvail.resturn_res_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListWithAvail.resturn_res_TechIdColumn) = value
            End Set
        End Property
        
        Public Property resturn_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableisvPassengerListWithAvail.resturn_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvPassengerListWithAvail.resturn_NameColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
