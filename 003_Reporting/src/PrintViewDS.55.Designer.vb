Option Strict Off
Option Explicit On

Partial Public Class PrintViewDS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class isvTimeTableDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columntimetab_UniId As Global.System.Data.DataColumn
        
        Private columntimetab_SysActive As Global.System.Data.DataColumn
        
        Private columntimetab_user_TechId As Global.System.Data.DataColumn
        
        Private columntimetab_WeekOfYear As Global.System.Data.DataColumn
        
        Private columntimetab_Date As Global.System.Data.DataColumn
        
        Private columntimetab_StartTime1 As Global.System.Data.DataColumn
        
        Private columntimetab_StartTime2 As Global.System.Data.DataColumn
        
        Private columntimetab_StartTime3 As Global.System.Data.DataColumn
        
        Private columntimetab_StartTime4 As Global.System.Data.DataColumn
        
        Private columntimetab_StartTime5 As Global.System.Data.DataColumn
        
        Private columntimetab_StartTime6 As Global.System.Data.DataColumn
        
        Private columntimetab_StartTime7 As Global.System.Data.DataColumn
        
        Private columntimetab_EndTime1 As Global.System.Data.DataColumn
        
        Private columntimetab_EndTime2 As Global.System.Data.DataColumn
        
        Private columntimetab_EndTime3 As Global.System.Data.DataColumn
        
        Private columntimetab_EndTime4 As Global.System.Data.DataColumn
        
        Private columntimetab_EndTime5 As Global.System.Data.DataColumn
        
        Private columntimetab_EndTime6 As Global.System.Data.DataColumn
        
        Private columntimetab_EndTime7 As Global.System.Data.DataColumn
        
        Private columntimetab_workstatus_UniId1 As Global.System.Data.DataColumn
        
        Private columntimetab_workstatus_UniId2 As Global.System.Data.DataColumn
        
        Private columntimetab_workstatus_UniId3 As Global.System.Data.DataColumn
        
        Private columntimetab_workstatus_UniId4 As Global.System.Data.DataColumn
        
        Private columntimetab_workstatus_UniId5 As Global.System.Data.DataColumn
        
        Private columntimetab_workstatus_UniId6 As Global.System.Data.DataColumn
        
        Private columntimetab_workstatus_UniId7 As Global.System.Data.DataColumn
        
        Private columntimetab_PrePost As Global.System.Data.DataColumn
        
        Private columntimetab_RegDate As Global.System.Data.DataColumn
        
        Private columnuser_UniId As Global.System.Data.DataColumn
        
        Private columnuser_TechId As Global.System.Data.DataColumn
        
        Private columnuser_SysActive As Global.System.Data.DataColumn
        
        Private columnuser_office_TechId As Global.System.Data.DataColumn
        
        Private columnuser_changeoffice_TechId As Global.System.Data.DataColumn
        
        Private columnuser_ChangeDateTo As Global.System.Data.DataColumn
        
        Private columnuser_ChangeDateFrom As Global.System.Data.DataColumn
        
        Private columnuser_Login As Global.System.Data.DataColumn
        
        Private columnuser_Password As Global.System.Data.DataColumn
        
        Private columnuser_Name As Global.System.Data.DataColumn
        
        Private columnuser_Nick As Global.System.Data.DataColumn
        
        Private columnuser_Active As Global.System.Data.DataColumn
        
        Private columnuser_Code As Global.System.Data.DataColumn
        
        Private columnuser_Activity As Global.System.Data.DataColumn
        
        Private columnuser_DateOfBirth As Global.System.Data.DataColumn
        
        Private columnuser_BirthPlace As Global.System.Data.DataColumn
        
        Private columnuser_MotherName As Global.System.Data.DataColumn
        
        Private columnuser_MaidenName As Global.System.Data.DataColumn
        
        Private columnuser_IDCardNumber As Global.System.Data.DataColumn
        
        Private columnuser_TAJNumber As Global.System.Data.DataColumn
        
        Private columnuser_TaxNumber As Global.System.Data.DataColumn
        
        Private columnuser_PensionOrg As Global.System.Data.DataColumn
        
        Private columnuser_PensionNumber As Global.System.Data.DataColumn
        
        Private columnuser_DateOfJoin As Global.System.Data.DataColumn
        
        Private columnuser_DateOfLeave As Global.System.Data.DataColumn
        
        Private columnuser_Holidays As Global.System.Data.DataColumn
        
        Private columnuser_Locale As Global.System.Data.DataColumn
        
        Private columnuser_Organizer As Global.System.Data.DataColumn
        
        Private columnuser_Division As Global.System.Data.DataColumn
        
        Private columnuser_RelnotesTimestamp As Global.System.Data.DataColumn
        
        Private columnuser_AllOffice As Global.System.Data.DataColumn
        
        Private columnuser_WorkTimeOnly As Global.System.Data.DataColumn
        
        Private columnoffice_UniId As Global.System.Data.DataColumn
        
        Private columnoffice_TechId As Global.System.Data.DataColumn
        
        Private columnoffice_SysActive As Global.System.Data.DataColumn
        
        Private columnoffice_center_TechId As Global.System.Data.DataColumn
        
        Private columnoffice_Name As Global.System.Data.DataColumn
        
        Private columnoffice_PostCode As Global.System.Data.DataColumn
        
        Private columnoffice_City As Global.System.Data.DataColumn
        
        Private columnoffice_Address As Global.System.Data.DataColumn
        
        Private columnoffice_Telephone As Global.System.Data.DataColumn
        
        Private columnoffice_Fax As Global.System.Data.DataColumn
        
        Private columnoffice_Email As Global.System.Data.DataColumn
        
        Private columnoffice_Contact As Global.System.Data.DataColumn
        
        Private columnoffice_NUCode As Global.System.Data.DataColumn
        
        Private columnoffice_IATA As Global.System.Data.DataColumn
        
        Private columnoffice_Active As Global.System.Data.DataColumn
        
        Private columnoffice_QUALARA_UniId As Global.System.Data.DataColumn
        
        Private columnoffice_trag_UniId As Global.System.Data.DataColumn
        
        Private columnoffice_PCC As Global.System.Data.DataColumn
        
        Private columnoffice_FilterFlightTickets As Global.System.Data.DataColumn
        
        Private columnoffice_DefaultDiscountPercent As Global.System.Data.DataColumn
        
        Private columnoffice_DiscountModifiable As Global.System.Data.DataColumn
        
        Private columnoffice_SmtpHost As Global.System.Data.DataColumn
        
        Private columnoffice_SmtpPort As Global.System.Data.DataColumn
        
        Private columnoffice_SmtpLogin As Global.System.Data.DataColumn
        
        Private columnoffice_SmtpPassword As Global.System.Data.DataColumn
        
        Private columnoffice_SmtpSubject As Global.System.Data.DataColumn
        
        Private columnoffice_SmtpTo As Global.System.Data.DataColumn
        
        Private columnoffice_DefaultPrinterName As Global.System.Data.DataColumn
        
        Private columnoffice_DefaultPrinterTray As Global.System.Data.DataColumn
        
        Private columnoffice_BookkeepingCode As Global.System.Data.DataColumn
        
        Private columnoffice_CanInsuranceFromReservation As Global.System.Data.DataColumn
        
        Private columnoffice_CanCancellationInsurance As Global.System.Data.DataColumn
        
        Private columnstatusname1 As Global.System.Data.DataColumn
        
        Private columnstatusname2 As Global.System.Data.DataColumn
        
        Private columnstatusname3 As Global.System.Data.DataColumn
        
        Private columnstatusname4 As Global.System.Data.DataColumn
        
        Private columnstatusname5 As Global.System.Data.DataColumn
        
        Private columnstatusname6 As Global.System.Data.DataColumn
        
        Private columnstatusname7 As Global.System.Data.DataColumn
        
        Private columnUgyintezo As Global.System.Data.DataColumn
        
        Private columnIroda As Global.System.Data.DataColumn
        
        Private columnHetSorszam As Global.System.Data.DataColumn
        
        Friend ReadOnly Property office_TelephoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_Telephone
            End Get
        End Property
        
        Friend ReadOnly Property office_FaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_Fax
            End Get
        End Property
        
        Friend ReadOnly Property office_EmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_Email
            End Get
        End Property
        
        Friend ReadOnly Property office_ContactColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_Contact
            End Get
        End Property
        
        Friend ReadOnly Property office_NUCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_NUCode
            End Get
        End Property
        
        Friend ReadOnly Property office_IATAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_IATA
            End Get
        End Property
        
        Friend ReadOnly Property office_ActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_Active
            End Get
        End Property
        
        Friend ReadOnly Property office_QUALARA_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_QUALARA_UniId
            End Get
        End Property
        
        Friend ReadOnly Property office_trag_UniIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_trag_UniId
            End Get
        End Property
        
        Friend ReadOnly Property office_PCCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_PCC
            End Get
        End Property
        
        Friend ReadOnly Property office_FilterFlightTicketsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_FilterFlightTickets
            End Get
        End Property
        
        Friend ReadOnly Property office_DefaultDiscountPercentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_DefaultDiscountPercent
            End Get
        End Property
        
        Friend ReadOnly Property office_DiscountModifiableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_DiscountModifiable
            End Get
        End Property
        
        Friend ReadOnly Property office_SmtpHostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_SmtpHost
            End Get
        End Property
        
        Friend ReadOnly Property office_SmtpPortColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_SmtpPort
            End Get
        End Property
        
        Friend ReadOnly Property office_SmtpLoginColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_SmtpLogin
            End Get
        End Property
        
        Friend ReadOnly Property office_SmtpPasswordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_SmtpPassword
            End Get
        End Property
        
        Friend ReadOnly Property office_SmtpSubjectColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_SmtpSubject
            End Get
        End Property
        
        Friend ReadOnly Property office_SmtpToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_SmtpTo
            End Get
        End Property
        
        Friend ReadOnly Property office_DefaultPrinterNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_DefaultPrinterName
            End Get
        End Property
        
        Friend ReadOnly Property office_DefaultPrinterTrayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_DefaultPrinterTray
            End Get
        End Property
        
        Friend ReadOnly Property office_BookkeepingCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_BookkeepingCode
            End Get
        End Property
        
        Friend ReadOnly Property office_CanInsuranceFromReservationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_CanInsuranceFromReservation
            End Get
        End Property
        
        Friend ReadOnly Property office_CanCancellationInsuranceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoffice_CanCancellationInsurance
            End Get
        End Property
        
        Friend ReadOnly Property statusname1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnstatusname1
            End Get
        End Property
        
        Friend ReadOnly Property statusname2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnstatusname2
            End Get
        End Property
        
        Friend ReadOnly Property statusname3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnstatusname3
            End Get
        End Property
        
        Friend ReadOnly Property statusname4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnstatusname4
            End Get
        End Property
        
        Friend ReadOnly Property statusname5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnstatusname5
            End Get
        End Property
        
        Friend ReadOnly Property statusname6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnstatusname6
            End Get
        End Property
        
        Friend ReadOnly Property statusname7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnstatusname7
            End Get
        End Property
        
        Friend ReadOnly Property UgyintezoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUgyintezo
            End Get
        End Property
        
        Friend ReadOnly Property IrodaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIroda
            End Get
        End Property
        
        Friend ReadOnly Property HetSorszamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHetSorszam
            End Get
        End Property
        
        Default Public ReadOnly Property Item(ByVal index As Integer) As isvTimeTableRow
            Get
                Return CType(Me.Rows(index),isvTimeTableRow)
            End Get
        End Property
        
        Public Sub AddisvTimeTableRow(ByVal row As isvTimeTableRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function AddisvTimeTableRow( _
                    ByVal timetab_UniId As Integer,  _
                    ByVal timetab_SysActive As Boolean,  _
                    ByVal timetab_user_TechId As Integer,  _
                    ByVal timetab_WeekOfYear As Integer,  _
                    ByVal timetab_Date As Date,  _
                    ByVal timetab_StartTime1 As Date,  _
                    ByVal timetab_StartTime2 As Date,  _
                    ByVal timetab_StartTime3 As Date,  _
                    ByVal timetab_StartTime4 As Date,  _
                    ByVal timetab_StartTime5 As Date,  _
                    ByVal timetab_StartTime6 As Date,  _
                    ByVal timetab_StartTime7 As Date,  _
                    ByVal timetab_EndTime1 As Date,  _
                    ByVal timetab_EndTime2 As Date,  _
                    ByVal timetab_EndTime3 As Date,  _
                    ByVal timetab_EndTime4 As Date,  _
                    ByVal timetab_EndTime5 As Date,  _
                    ByVal timetab_EndTime6 As Date,  _
                    ByVal timetab_EndTime7 As Date,  _
                    ByVal timetab_workstatus_UniId1 As Integer,  _
                    ByVal timetab_workstatus_UniId2 As Integer,  _
                    ByVal timetab_workstatus_UniId3 As Integer,  _
                    ByVal timetab_workstatus_UniId4 As Integer,  _
                    ByVal timetab_workstatus_UniId5 As Integer,  _
                    ByVal timetab_workstatus_UniId6 As Integer,  _
                    ByVal timetab_workstatus_UniId7 As Integer,  _
                    ByVal timetab_PrePost As Boolean,  _
                    ByVal timetab_RegDate As Date,  _
                    ByVal user_UniId As Integer,  _
                    ByVal user_TechId As Integer,  _
                    ByVal user_SysActive As Boolean,  _
                    ByVal user_office_TechId As Integer,  _
                    ByVal user_changeoffice_TechId As Integer,  _
                    ByVal user_ChangeDateTo As Date,  _
                    ByVal user_ChangeDateFrom As Date,  _
                    ByVal user_Login() As Byte,  _
                    ByVal user_Password() As Byte,  _
                    ByVal user_Name As String,  _
                    ByVal user_Nick As String,  _
                    ByVal user_Active As Boolean,  _
                    ByVal user_Code As String,  _
                    ByVal user_Activity As String,  _
                    ByVal user_DateOfBirth As Date,  _
                    ByVal user_BirthPlace As String,  _
                    ByVal user_MotherName As String,  _
                    ByVal user_MaidenName As String,  _
                    ByVal user_IDCardNumber As String,  _
                    ByVal user_TAJNumber As String,  _
                    ByVal user_TaxNumber As String,  _
                    ByVal user_PensionOrg As String,  _
                    ByVal user_PensionNumber As String,  _
                    ByVal user_DateOfJoin As Date,  _
                    ByVal user_DateOfLeave As Date,  _
                    ByVal user_Holidays As Byte,  _
                    ByVal user_Locale As String,  _
                    ByVal user_Organizer As Boolean,  _
                    ByVal user_Division As String,  _
                    ByVal user_RelnotesTimestamp As Date,  _
                    ByVal user_AllOffice As Boolean,  _
                    ByVal user_WorkTimeOnly As Boolean,  _
                    ByVal office_UniId As Integer,  _
                    ByVal office_TechId As Integer,  _
                    ByVal office_SysActive As Boolean,  _
                    ByVal office_center_TechId As Integer,  _
                    ByVal office_Name As String,  _
                    ByVal office_PostCode As String,  _
                    ByVal office_City As String,  _
                    ByVal office_Address As String,  _
                    ByVal office_Telephone As String,  _
                    ByVal office_Fax As String,  _
                    ByVal office_Email As String,  _
                    ByVal office_Contact As String,  _
                    ByVal office_NUCode As String,  _
                    ByVal office_IATA As String,  _
                    ByVal office_Active As Boolean,  _
                    ByVal office_QUALARA_UniId As Integer,  _
                    ByVal office_trag_UniId As Integer,  _
                    ByVal office_PCC As String,  _
                    ByVal office_FilterFlightTickets As Boolean,  _
                    ByVal office_DefaultDiscountPercent As Integer,  _
                    ByVal office_DiscountModifiable As Boolean,  _
                    ByVal office_SmtpHost As String,  _
                    ByVal office_SmtpPort As Integer,  _
                    ByVal office_SmtpLogin As String,  _
                    ByVal office_SmtpPassword As String,  _
                    ByVal office_SmtpSubject As String,  _
                    ByVal office_SmtpTo As String,  _
                    ByVal office_DefaultPrinterName As String,  _
                    ByVal office_DefaultPrinterTray As String,  _
                    ByVal office_BookkeepingCode As String,  _
                    ByVal office_CanInsuranceFromReservation As Boolean,  _
                    ByVal office_CanCancellationInsurance As Boolean,  _
                    ByVal statusname1 As String,  _
                    ByVal statusname2 As String,  _
                    ByVal statusname3 As String,  _
                    ByVal statusname4 As String,  _
                    ByVal statusname5 As String,  _
                    ByVal statusname6 As String,  _
                    ByVal statusname7 As String,  _
                    ByVal Ugyintezo As Integer,  _
                    ByVal Iroda As Integer,  _
                    ByVal HetSorszam As Integer) As isvTimeTableRow
            Dim rowisvTimeTableRow As isvTimeTableRow = CType(Me.NewRow,isvTimeTableRow)
            Dim columnValuesArray() As Object = New Object() {timetab_UniId, timetab_SysActive, timetab_user_TechId, timetab_WeekOfYear, timetab_Date, timetab_StartTime1, timetab_StartTime2, timetab_StartTime3, timetab_StartTime4, timetab_StartTime5, timetab_StartTime6, timetab_StartTime7, timetab_EndTime1, timetab_EndTime2, timetab_EndTime3, timetab_EndTime4, timetab_EndTime5, timetab_EndTime6, timetab_EndTime7, timetab_workstatus_UniId1, timetab_workstatus_UniId2, timetab_workstatus_UniId3, timetab_workstatus_UniId4, timetab_workstatus_UniId5, timetab_workstatus_UniId6, timetab_workstatus_UniId7, timetab_PrePost, timetab_RegDate, user_UniId, user_TechId, user_SysActive, user_office_TechId, user_changeoffice_TechId, user_ChangeDateTo, user_ChangeDateFrom, user_Login, user_Password, user_Name, user_Nick, user_Active, user_Code, user_Activity, user_DateOfBirth, user_BirthPlace, user_MotherName, user_MaidenName, user_IDCardNumber, user_TAJNumber, user_TaxNumber, user_PensionOrg, user_PensionNumber, user_DateOfJoin, user_DateOfLeave, user_Holidays, user_Locale, user_Organizer, user_Division, user_RelnotesTimestamp, user_AllOffice, user_WorkTimeOnly, office_UniId, office_TechId, office_SysActive, office_center_TechId, office_Name, office_PostCode, office_City, office_Address, office_Telephone, office_Fax, office_Email, office_Contact, office_NUCode, office_IATA, office_Active, office_QUALARA_UniId, office_trag_UniId, office_PCC, office_FilterFlightTickets, office_DefaultDiscountPercent, office_DiscountModifiable, office_SmtpHost, office_SmtpPort, office_SmtpLogin, office_SmtpPassword, office_SmtpSubject, office_SmtpTo, office_DefaultPrinterName, office_DefaultPrinterTray, office_BookkeepingCode, office_CanInsuranceFromReservation, office_CanCancellationInsurance, statusname1, statusname2, statusname3, statusname4, statusname5, statusname6, statusname7, Ugyintezo, Iroda, HetSorszam}
            rowisvTimeTableRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowisvTimeTableRow)
            Return rowisvTimeTableRow
        End Function
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As isvTimeTableDataTable = CType(MyBase.Clone,isvTimeTableDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New isvTimeTableDataTable
        End Function
        
        Friend Sub InitVars()
            Me.columntimetab_UniId = MyBase.Columns("timetab_UniId")
            Me.columntimetab_SysActive = MyBase.Columns("timetab_SysActive")
            Me.columntimetab_user_TechId = MyBase.Columns("timetab_user_TechId")
            Me.columntimetab_WeekOfYear = MyBase.Columns("timetab_WeekOfYear")
            Me.columntimetab_Date = MyBase.Columns("timetab_Date")
            Me.columntimetab_StartTime1 = MyBase.Columns("timetab_StartTime1")
            Me.columntimetab_StartTime2 = MyBase.Columns("timetab_StartTime2")
            Me.columntimetab_StartTime3 = MyBase.Columns("timetab_StartTime3")
            Me.columntimetab_StartTime4 = MyBase.Columns("timetab_StartTime4")
            Me.columntimetab_StartTime5 = MyBase.Columns("timetab_StartTime5")
            Me.columntimetab_StartTime6 = MyBase.Columns("timetab_StartTime6")
            Me.columntimetab_StartTime7 = MyBase.Columns("timetab_StartTime7")
            Me.columntimetab_EndTime1 = MyBase.Columns("timetab_EndTime1")
            Me.columntimetab_EndTime2 = MyBase.Columns("timetab_EndTime2")
            Me.columntimetab_EndTime3 = MyBase.Columns("timetab_EndTime3")
            Me.columntimetab_EndTime4 = MyBase.Columns("timetab_EndTime4")
            Me.columntimetab_EndTime5 = MyBase.Columns("timetab_EndTime5")
            Me.columntimetab_EndTime6 = MyBase.Columns("timetab_EndTime6")
            Me.columntimetab_EndTime7 = MyBase.Columns("timetab_EndTime7")
            Me.columntimetab_workstatus_UniId1 = MyBase.Columns("timetab_workstatus_UniId1")
            Me.columntimetab_workstatus_UniId2 = MyBase.Columns("timetab_workstatus_UniId2")
            Me.columntimetab_workstatus_UniId3 = MyBase.Columns("timetab_workstatus_UniId3")
            Me.columntimetab_workstatus_UniId4 = MyBase.Columns("timetab_workstatus_UniId4")
            Me.columntimetab_workstatus_UniId5 = MyBase.Columns("timetab_workstatus_UniId5")
            Me.columntimetab_workstatus_UniId6 = MyBase.Columns("timetab_workstatus_UniId6")
            Me.columntimetab_workstatus_UniId7 = MyBase.Columns("timetab_workstatus_UniId7")
            Me.columntimetab_PrePost = MyBase.Columns("timetab_PrePost")
            Me.columntimetab_RegDate = MyBase.Columns("timetab_RegDate")
            Me.columnuser_UniId = MyBase.Columns("user_UniId")
            Me.columnuser_TechId = MyBase.Columns("user_TechId")
            Me.columnuser_SysActive = MyBase.Columns("user_SysActive")
            Me.columnuser_office_TechId = MyBase.Columns("user_office_TechId")
            Me.columnuser_changeoffice_TechId = MyBase.Columns("user_changeoffice_TechId")
            Me.columnuser_ChangeDateTo = MyBase.Columns("user_ChangeDateTo")
            Me.columnuser_ChangeDateFrom = MyBase.Columns("user_ChangeDateFrom")
            Me.columnuser_Login = MyBase.Columns("user_Login")
            Me.columnuser_Password = MyBase.Columns("user_Password")
            Me.columnuser_Name = MyBase.Columns("user_Name")
            Me.columnuser_Nick = MyBase.Columns("user_Nick")
            Me.columnuser_Active = MyBase.Columns("user_Active")
            Me.columnuser_Code = MyBase.Columns("user_Code")
            Me.columnuser_Activity = MyBase.Columns("user_Activity")
            Me.columnuser_DateOfBirth = MyBase.Columns("user_DateOfBirth")
            Me.columnuser_BirthPlace = MyBase.Columns("user_BirthPlace")
            Me.columnuser_MotherName = MyBase.Columns("user_MotherName")
            Me.columnuser_MaidenName = MyBase.Columns("user_MaidenName")
            Me.columnuser_IDCardNumber = MyBase.Columns("user_IDCardNumber")
            Me.columnuser_TAJNumber = MyBase.Columns("user_TAJNumber")
            Me.columnuser_TaxNumber = MyBase.Columns("user_TaxNumber")
            Me.columnuser_PensionOrg = MyBase.Columns("user_PensionOrg")
            Me.columnuser_PensionNumber = MyBase.Columns("user_PensionNumber")
            Me.columnuser_DateOfJoin = MyBase.Columns("user_DateOfJoin")
            Me.columnuser_DateOfLeave = MyBase.Columns("user_DateOfLeave")
            Me.columnuser_Holidays = MyBase.Columns("user_Holidays")
            Me.columnuser_Locale = MyBase.Columns("user_Locale")
            Me.columnuser_Organizer = MyBase.Columns("user_Organizer")
            Me.columnuser_Division = MyBase.Columns("user_Division")
            Me.columnuser_RelnotesTimestamp = MyBase.Columns("user_RelnotesTimestamp")
            Me.columnuser_AllOffice = MyBase.Columns("user_AllOffice")
            Me.columnuser_WorkTimeOnly = MyBase.Columns("user_WorkTimeOnly")
            Me.columnoffice_UniId = MyBase.Columns("office_UniId")
            Me.columnoffice_TechId = MyBase.Columns("office_TechId")
            Me.columnoffice_SysActive = MyBase.Columns("office_SysActive")
            Me.columnoffice_center_TechId = MyBase.Columns("office_center_TechId")
            Me.columnoffice_Name = MyBase.Columns("office_Name")
            Me.columnoffice_PostCode = MyBase.Columns("office_PostCode")
            Me.columnoffice_City = MyBase.Columns("office_City")
            Me.columnoffice_Address = MyBase.Columns("office_Address")
            Me.columnoffice_Telephone = MyBase.Columns("office_Telephone")
            Me.columnoffice_Fax = MyBase.Columns("office_Fax")
            Me.columnoffice_Email = MyBase.Columns("office_Email")
            Me.columnoffice_Contact = MyBase.Columns("office_Contact")
            Me.columnoffice_NUCode = MyBase.Columns("office_NUCode")
            Me.columnoffice_IATA = MyBase.Columns("office_IATA")
            Me.columnoffice_Active = MyBase.Columns("office_Active")
            Me.columnoffice_QUALARA_UniId = MyBase.Columns("office_QUALARA_UniId")
            Me.columnoffice_trag_UniId = MyBase.Columns("office_trag_UniId")
            Me.columnoffice_PCC = MyBase.Columns("office_PCC")
            Me.columnoffice_FilterFlightTickets = MyBase.Columns("office_FilterFlightTickets")
            Me.columnoffice_DefaultDiscountPercent = MyBase.Columns("office_DefaultDiscountPercent")
            Me.columnoffice_DiscountModifiable = MyBase.Columns("office_DiscountModifiable")
            Me.columnoffice_SmtpHost = MyBase.Columns("office_SmtpHost")
            Me.columnoffice_SmtpPort = MyBase.Columns("office_SmtpPort")
            Me.columnoffice_SmtpLogin = MyBase.Columns("office_SmtpLogin")
            Me.columnoffice_SmtpPassword = MyBase.Columns("office_SmtpPassword")
            Me.columnoffice_SmtpSubject = MyBase.Columns("office_SmtpSubject")
            Me.columnoffice_SmtpTo = MyBase.Columns("office_SmtpTo")
            Me.columnoffice_DefaultPrinterName = MyBase.Columns("office_DefaultPrinterName")
            Me.columnoffice_DefaultPrinterTray = MyBase.Columns("office_DefaultPrinterTray")
            Me.columnoffice_BookkeepingCode = MyBase.Columns("office_BookkeepingCode")
            Me.columnoffice_CanInsuranceFromReservation = MyBase.Columns("office_CanInsuranceFromReservation")
            Me.columnoffice_CanCancellationInsurance = MyBase.Columns("office_CanCancellationInsurance")
            Me.columnstatusname1 = MyBase.Columns("statusname1")
            Me.columnstatusname2 = MyBase.Columns("statusname2")
            Me.columnstatusname3 = MyBase.Columns("statusname3")
            Me.columnstatusname4 = MyBase.Columns("statusname4")
            Me.columnstatusname5 = MyBase.Columns("statusname5")
            Me.columnstatusname6 = MyBase.Columns("statusname6")
            Me.columnstatusname7 = MyBase.Columns("statusname7")
            Me.columnUgyintezo = MyBase.Columns("Ugyintezo")
            Me.columnIroda = MyBase.Columns("Iroda")
            Me.columnHetSorszam = MyBase.Columns("HetSorszam")
        End Sub
        
    End Class
    
End Class
