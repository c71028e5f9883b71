Option Strict Off
Option Explicit On

Partial Public Class PrintViewDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class isvTimeTableDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private Sub InitClass()
            Me.columntimetab_UniId = New Global.System.Data.DataColumn("timetab_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntimetab_UniId)
            Me.columntimetab_SysActive = New Global.System.Data.DataColumn("timetab_SysActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntimetab_SysActive)
            Me.columntimetab_user_TechId = New Global.System.Data.DataColumn("timetab_user_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntimetab_user_TechId)
            Me.columntimetab_WeekOfYear = New Global.System.Data.DataColumn("timetab_WeekOfYear", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntimetab_WeekOfYear)
            Me.columntimetab_Date = New Global.System.Data.DataColumn("timetab_Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntimetab_Date)
            Me.columntimetab_StartTime1 = New Global.System.Data.DataColumn("timetab_StartTime1", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntimetab_StartTime1)
            Me.columntimetab_StartTime2 = New Global.System.Data.DataColumn("timetab_StartTime2", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntimetab_StartTime2)
            Me.columntimetab_StartTime3 = New Global.System.Data.DataColumn("timetab_StartTime3", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntimetab_StartTime3)
            Me.columntimetab_StartTime4 = New Global.System.Data.DataColumn("timetab_StartTime4", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntimetab_StartTime4)
            Me.columntimetab_StartTime5 = New Global.System.Data.DataColumn("timetab_StartTime5", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntimetab_StartTime5)
            Me.columntimetab_StartTime6 = New Global.System.Data.DataColumn("timetab_StartTime6", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntimetab_StartTime6)
            Me.columntimetab_StartTime7 = New Global.System.Data.DataColumn("timetab_StartTime7", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntimetab_StartTime7)
            Me.columntimetab_EndTime1 = New Global.System.Data.DataColumn("timetab_EndTime1", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntimetab_EndTime1)
            Me.columntimetab_EndTime2 = New Global.System.Data.DataColumn("timetab_EndTime2", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntimetab_EndTime2)
            Me.columntimetab_EndTime3 = New Global.System.Data.DataColumn("timetab_EndTime3", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntimetab_EndTime3)
            Me.columntimetab_EndTime4 = New Global.System.Data.DataColumn("timetab_EndTime4", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntimetab_EndTime4)
            Me.columntimetab_EndTime5 = New Global.System.Data.DataColumn("timetab_EndTime5", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntimetab_EndTime5)
            Me.columntimetab_EndTime6 = New Global.System.Data.DataColumn("timetab_EndTime6", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntimetab_EndTime6)
            Me.columntimetab_EndTime7 = New Global.System.Data.DataColumn("timetab_EndTime7", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntimetab_EndTime7)
            Me.columntimetab_workstatus_UniId1 = New Global.System.Data.DataColumn("timetab_workstatus_UniId1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntimetab_workstatus_UniId1)
            Me.columntimetab_workstatus_UniId2 = New Global.System.Data.DataColumn("timetab_workstatus_UniId2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntimetab_workstatus_UniId2)
            Me.columntimetab_workstatus_UniId3 = New Global.System.Data.DataColumn("timetab_workstatus_UniId3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntimetab_workstatus_UniId3)
            Me.columntimetab_workstatus_UniId4 = New Global.System.Data.DataColumn("timetab_workstatus_UniId4", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntimetab_workstatus_UniId4)
            Me.columntimetab_workstatus_UniId5 = New Global.System.Data.DataColumn("timetab_workstatus_UniId5", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntimetab_workstatus_UniId5)
            Me.columntimetab_workstatus_UniId6 = New Global.System.Data.DataColumn("timetab_workstatus_UniId6", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntimetab_workstatus_UniId6)
            Me.columntimetab_workstatus_UniId7 = New Global.System.Data.DataColumn("timetab_workstatus_UniId7", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntimetab_workstatus_UniId7)
            Me.columntimetab_PrePost = New Global.System.Data.DataColumn("timetab_PrePost", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntimetab_PrePost)
            Me.columntimetab_RegDate = New Global.System.Data.DataColumn("timetab_RegDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntimetab_RegDate)
            Me.columnuser_UniId = New Global.System.Data.DataColumn("user_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_UniId)
            Me.columnuser_TechId = New Global.System.Data.DataColumn("user_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_TechId)
            Me.columnuser_SysActive = New Global.System.Data.DataColumn("user_SysActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_SysActive)
            Me.columnuser_office_TechId = New Global.System.Data.DataColumn("user_office_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_office_TechId)
            Me.columnuser_changeoffice_TechId = New Global.System.Data.DataColumn("user_changeoffice_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_changeoffice_TechId)
            Me.columnuser_ChangeDateTo = New Global.System.Data.DataColumn("user_ChangeDateTo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_ChangeDateTo)
            Me.columnuser_ChangeDateFrom = New Global.System.Data.DataColumn("user_ChangeDateFrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_ChangeDateFrom)
            Me.columnuser_Login = New Global.System.Data.DataColumn("user_Login", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_Login)
            Me.columnuser_Password = New Global.System.Data.DataColumn("user_Password", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_Password)
            Me.columnuser_Name = New Global.System.Data.DataColumn("user_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_Name)
            Me.columnuser_Nick = New Global.System.Data.DataColumn("user_Nick", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_Nick)
            Me.columnuser_Active = New Global.System.Data.DataColumn("user_Active", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_Active)
            Me.columnuser_Code = New Global.System.Data.DataColumn("user_Code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_Code)
            Me.columnuser_Activity = New Global.System.Data.DataColumn("user_Activity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_Activity)
            Me.columnuser_DateOfBirth = New Global.System.Data.DataColumn("user_DateOfBirth", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_DateOfBirth)
            Me.columnuser_BirthPlace = New Global.System.Data.DataColumn("user_BirthPlace", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_BirthPlace)
            Me.columnuser_MotherName = New Global.System.Data.DataColumn("user_MotherName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_MotherName)
            Me.columnuser_MaidenName = New Global.System.Data.DataColumn("user_MaidenName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_MaidenName)
            Me.columnuser_IDCardNumber = New Global.System.Data.DataColumn("user_IDCardNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_IDCardNumber)
            Me.columnuser_TAJNumber = New Global.System.Data.DataColumn("user_TAJNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_TAJNumber)
            Me.columnuser_TaxNumber = New Global.System.Data.DataColumn("user_TaxNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_TaxNumber)
            Me.columnuser_PensionOrg = New Global.System.Data.DataColumn("user_PensionOrg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_PensionOrg)
            Me.columnuser_PensionNumber = New Global.System.Data.DataColumn("user_PensionNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_PensionNumber)
            Me.columnuser_DateOfJoin = New Global.System.Data.DataColumn("user_DateOfJoin", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_DateOfJoin)
            Me.columnuser_DateOfLeave = New Global.System.Data.DataColumn("user_DateOfLeave", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_DateOfLeave)
            Me.columnuser_Holidays = New Global.System.Data.DataColumn("user_Holidays", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_Holidays)
            Me.columnuser_Locale = New Global.System.Data.DataColumn("user_Locale", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_Locale)
            Me.columnuser_Organizer = New Global.System.Data.DataColumn("user_Organizer", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_Organizer)
            Me.columnuser_Division = New Global.System.Data.DataColumn("user_Division", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_Division)
            Me.columnuser_RelnotesTimestamp = New Global.System.Data.DataColumn("user_RelnotesTimestamp", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_RelnotesTimestamp)
            Me.columnuser_AllOffice = New Global.System.Data.DataColumn("user_AllOffice", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_AllOffice)
            Me.columnuser_WorkTimeOnly = New Global.System.Data.DataColumn("user_WorkTimeOnly", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuser_WorkTimeOnly)
            Me.columnoffice_UniId = New Global.System.Data.DataColumn("office_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_UniId)
            Me.columnoffice_TechId = New Global.System.Data.DataColumn("office_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_TechId)
            Me.columnoffice_SysActive = New Global.System.Data.DataColumn("office_SysActive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_SysActive)
            Me.columnoffice_center_TechId = New Global.System.Data.DataColumn("office_center_TechId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_center_TechId)
            Me.columnoffice_Name = New Global.System.Data.DataColumn("office_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_Name)
            Me.columnoffice_PostCode = New Global.System.Data.DataColumn("office_PostCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_PostCode)
            Me.columnoffice_City = New Global.System.Data.DataColumn("office_City", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_City)
            Me.columnoffice_Address = New Global.System.Data.DataColumn("office_Address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_Address)
            Me.columnoffice_Telephone = New Global.System.Data.DataColumn("office_Telephone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_Telephone)
            Me.columnoffice_Fax = New Global.System.Data.DataColumn("office_Fax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_Fax)
            Me.columnoffice_Email = New Global.System.Data.DataColumn("office_Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_Email)
            Me.columnoffice_Contact = New Global.System.Data.DataColumn("office_Contact", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_Contact)
            Me.columnoffice_NUCode = New Global.System.Data.DataColumn("office_NUCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_NUCode)
            Me.columnoffice_IATA = New Global.System.Data.DataColumn("office_IATA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_IATA)
            Me.columnoffice_Active = New Global.System.Data.DataColumn("office_Active", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_Active)
            Me.columnoffice_QUALARA_UniId = New Global.System.Data.DataColumn("office_QUALARA_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_QUALARA_UniId)
            Me.columnoffice_trag_UniId = New Global.System.Data.DataColumn("office_trag_UniId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_trag_UniId)
            Me.columnoffice_PCC = New Global.System.Data.DataColumn("office_PCC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_PCC)
            Me.columnoffice_FilterFlightTickets = New Global.System.Data.DataColumn("office_FilterFlightTickets", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_FilterFlightTickets)
            Me.columnoffice_DefaultDiscountPercent = New Global.System.Data.DataColumn("office_DefaultDiscountPercent", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_DefaultDiscountPercent)
            Me.columnoffice_DiscountModifiable = New Global.System.Data.DataColumn("office_DiscountModifiable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_DiscountModifiable)
            Me.columnoffice_SmtpHost = New Global.System.Data.DataColumn("office_SmtpHost", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_SmtpHost)
            Me.columnoffice_SmtpPort = New Global.System.Data.DataColumn("office_SmtpPort", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_SmtpPort)
            Me.columnoffice_SmtpLogin = New Global.System.Data.DataColumn("office_SmtpLogin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_SmtpLogin)
            Me.columnoffice_SmtpPassword = New Global.System.Data.DataColumn("office_SmtpPassword", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_SmtpPassword)
            Me.columnoffice_SmtpSubject = New Global.System.Data.DataColumn("office_SmtpSubject", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_SmtpSubject)
            Me.columnoffice_SmtpTo = New Global.System.Data.DataColumn("office_SmtpTo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_SmtpTo)
            Me.columnoffice_DefaultPrinterName = New Global.System.Data.DataColumn("office_DefaultPrinterName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_DefaultPrinterName)
            Me.columnoffice_DefaultPrinterTray = New Global.System.Data.DataColumn("office_DefaultPrinterTray", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_DefaultPrinterTray)
            Me.columnoffice_BookkeepingCode = New Global.System.Data.DataColumn("office_BookkeepingCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_BookkeepingCode)
            Me.columnoffice_CanInsuranceFromReservation = New Global.System.Data.DataColumn("office_CanInsuranceFromReservation", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_CanInsuranceFromReservation)
            Me.columnoffice_CanCancellationInsurance = New Global.System.Data.DataColumn("office_CanCancellationInsurance", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoffice_CanCancellationInsurance)
            Me.columnstatusname1 = New Global.System.Data.DataColumn("statusname1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstatusname1)
            Me.columnstatusname2 = New Global.System.Data.DataColumn("statusname2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstatusname2)
            Me.columnstatusname3 = New Global.System.Data.DataColumn("statusname3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstatusname3)
            Me.columnstatusname4 = New Global.System.Data.DataColumn("statusname4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstatusname4)
            Me.columnstatusname5 = New Global.System.Data.DataColumn("statusname5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstatusname5)
            Me.columnstatusname6 = New Global.System.Data.DataColumn("statusname6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstatusname6)
            Me.columnstatusname7 = New Global.System.Data.DataColumn("statusname7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstatusname7)
            Me.columnUgyintezo = New Global.System.Data.DataColumn("Ugyintezo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUgyintezo)
            Me.columnIroda = New Global.System.Data.DataColumn("Iroda", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIroda)
            Me.columnHetSorszam = New Global.System.Data.DataColumn("HetSorszam", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHetSorszam)
            Me.columntimetab_UniId.AllowDBNull = false
            Me.columnuser_UniId.AllowDBNull = false
            Me.columnuser_WorkTimeOnly.AllowDBNull = false
            Me.columnoffice_UniId.AllowDBNull = false
        End Sub
        
        Public Function NewisvTimeTableRow() As isvTimeTableRow
            Return CType(Me.NewRow,isvTimeTableRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New isvTimeTableRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(isvTimeTableRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent isvTimeTableRowChanged(Me, New isvTimeTableRowChangeEvent(CType(e.Row,isvTimeTableRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent isvTimeTableRowChanging(Me, New isvTimeTableRowChangeEvent(CType(e.Row,isvTimeTableRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent isvTimeTableRowDeleted(Me, New isvTimeTableRowChangeEvent(CType(e.Row,isvTimeTableRow), e.Action))
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent isvTimeTableRowDeleting(Me, New isvTimeTableRowChangeEvent(CType(e.Row,isvTimeTableRow), e.Action))
        End Sub
        
        Public Sub RemoveisvTimeTableRow(ByVal row As isvTimeTableRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    <System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class isvTimeTableRow
        Inherits Global.System.Data.DataRow
        
        Private tableisvTimeTable As isvTimeTableDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableisvTimeTable = CType(Me.Table,isvTimeTableDataTable)
        End Sub
        
        Public Property timetab_UniId() As Integer
            Get
                Return CType(Me(Me.tableisvTimeTable.timetab_UniIdColumn),Integer)
            End Get
            Set
                Me(Me.tableisvTimeTable.timetab_UniIdColumn) = value
            End Set
        End Property
        
        Public Property timetab_SysActive() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableisvTimeTable.timetab_SysActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvTimeTable.timetab_SysActiveColumn) = value
            End Set
        End Property
        
        Public Property timetab_user_TechId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvTimeTable.timetab_user_TechIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvTimeTable.timetab_user_TechIdColumn) = value
            End Set
        End Property
        
        Public Property timetab_WeekOfYear() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableisvTimeTable.timetab_WeekOfYearColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvTimeTable.timetab_WeekOfYearColumn) = value
            End Set
        End Property
        
        Public Property timetab_Date() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvTimeTable.timetab_DateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvTimeTable.timetab_DateColumn) = value
            End Set
        End Property
        
        Public Property timetab_StartTime1() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvTimeTable.timetab_StartTime1Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvTimeTable.timetab_StartTime1Column) = value
            End Set
        End Property
        
        Public Property timetab_StartTime2() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvTimeTable.timetab_StartTime2Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvTimeTable.timetab_StartTime2Column) = value
            End Set
        End Property
        
        Public Property timetab_StartTime3() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvTimeTable.timetab_StartTime3Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvTimeTable.timetab_StartTime3Column) = value
            End Set
        End Property
        
        Public Property timetab_StartTime4() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvTimeTable.timetab_StartTime4Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvTimeTable.timetab_StartTime4Column) = value
            End Set
        End Property
        
        Public Property timetab_StartTime5() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvTimeTable.timetab_StartTime5Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvTimeTable.timetab_StartTime5Column) = value
            End Set
        End Property
        
        Public Property timetab_StartTime6() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvTimeTable.timetab_StartTime6Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvTimeTable.timetab_StartTime6Column) = value
            End Set
        End Property
        
        Public Property timetab_StartTime7() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvTimeTable.timetab_StartTime7Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvTimeTable.timetab_StartTime7Column) = value
            End Set
        End Property
        
        Public Property timetab_EndTime1() As Date
            Get
                Try 
                    Return CType(Me(Me.tableisvTimeTable.timetab_EndTime1Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Cannot get value because it is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableisvTimeTable.timetab_EndTime1Column) = value
            End Set
        End Property
        
    End Class
    
End Class
