' The typed DataSets of the BRADENO screens whose schema files are not in the sources: each table
' with the columns that its screen's DataAdapter maps and binds (types as the adapter's parameters
' give them). Columns a query adds beyond these are added by Fill.
Friend Module TypedDataSetSchema

    ''' <summary>
    ''' Adds a table to the DataSet. columns: "name:type, ..." where type is I (Int32), B (Boolean),
    ''' S (String), D (DateTime), M (Decimal), Y (Byte) or X (Byte()).
    ''' </summary>
    Friend Function AddTable(ByVal ds As DataSet, ByVal name As String, ByVal columns As String) As SchemaTable
        ' AddTable builds the table, adds it to ds and returns it, so each DataSet constructor
        ' below can keep the table in a ReadOnly field. Every non-blank entry must hold a colon:
        ' without one, parts(1) is out of range and the constructor that called AddTable throws.
        Dim tbl As New SchemaTable(name)
        For Each spec As String In columns.Split(","c)
            ' Blank entries are skipped, so a trailing comma does no harm. An empty column list
            ' gives a table with no columns at all (objAvail, isvTimeTable), whose columns then
            ' come only from the query that fills it.
            If spec.Trim = "" Then Continue For
            ' Each entry is trimmed before it is split, so " user_Name:S" after a comma yields the
            ' name "user_Name" and the letter "S". Anything after a second colon is ignored.
            Dim parts() As String = spec.Trim.Split(":"c)
            Dim t As Type
            ' The letter is matched exactly and case-sensitively: "i", or any letter not listed,
            ' falls to Case Else and makes a String column, as "S" does.
            Select Case parts(1)
                Case "I" : t = GetType(Int32)
                Case "B" : t = GetType(Boolean)
                Case "D" : t = GetType(DateTime)
                Case "M" : t = GetType(Decimal)
                Case "Y" : t = GetType(Byte)
                Case "X" : t = GetType(Byte())
                Case Else : t = GetType(String)
            End Select
            ' Columns keep the order of the list, so a column's ordinal is its place in the
            ' columns text. A name given twice makes Columns.Add throw a DuplicateNameException.
            Dim col As DataColumn = tbl.Columns.Add(parts(0), t)
            ' As in the typed tables: a new record starts with 0 and False (active when it is the
            ' SysActive flag), so bound check boxes and lists get a value.
            If t Is GetType(Boolean) Then
                ' user_SysActive and office_SysActive default to True; user_Active, user_AllOffice
                ' and every other Boolean default to False. EndsWith is case-sensitive, so a name
                ' ending in "_sysactive" would get False.
                col.DefaultValue = parts(0).EndsWith("_SysActive")
            ElseIf t Is GetType(Int32) Or t Is GetType(Decimal) Or t Is GetType(Byte) Then
                ' ChangeType turns the Integer 0 into the column's own type (Int32 0, Decimal 0D,
                ' Byte 0), so the default matches DataType exactly. String, DateTime and Byte()
                ' columns get no default and start as DBNull.
                col.DefaultValue = Convert.ChangeType(0, t)
            End If
        Next
        ' A second table with the same name in one DataSet makes Tables.Add throw, so each
        ' constructor uses distinct names. The same name may still appear in different DataSets,
        ' as istOffice does in UserDS and OfficeDS.
        ds.Tables.Add(tbl)
        Return tbl
    End Function
End Module

''' <summary>A table of these DataSets; For Each walks its rows, as over a typed table.</summary>
Public Class SchemaTable
    Inherits DataTable
    Implements IEnumerable

    ''' <summary>
    ''' CreateInstance needs this constructor, since it has no table name to pass.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub

    Public Sub New(ByVal name As String)
        MyBase.New(name)
    End Sub

    ''' <summary>
    ''' Returning the Rows enumerator makes For Each over the table yield its DataRow objects
    ''' directly, with no need to go through .Rows.
    ''' </summary>
    Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
        Return Me.Rows.GetEnumerator
    End Function

    ''' <summary>
    ''' Clone and Copy of a DataTable build the new table through CreateInstance, so this override
    ''' keeps a cloned table a SchemaTable that still enumerates its rows.
    ''' </summary>
    Protected Overrides Function CreateInstance() As DataTable
        Return New SchemaTable()
    End Function
End Class

Public Class UserDS
    Inherits DataSet
    ''' <summary>
    ''' Each field is set once in the constructor to the table AddTable returned, so code reaches a
    ''' table without looking it up by name.
    ''' </summary>
    Public ReadOnly istUser, istOffice, istLocale, istGroup As SchemaTable

    Public Sub New()
        Me.DataSetName = "UserDS"
        ' user_SysActive gets True as its default and the other Boolean columns get False.
        ' user_Login and user_Password are byte-array (X) columns with no default. user_Holidays
        ' is a Byte that starts at 0.
        istUser = AddTable(Me, "istUser", "user_UniId:I, user_TechId:I, user_SysActive:B, user_office_TechId:I, user_changeoffice_TechId:I, " & _
            "user_ChangeDateTo:D, user_ChangeDateFrom:D, user_Login:X, user_Password:X, user_Name:S, user_Nick:S, user_Active:B, user_Code:S, " & _
            "user_Activity:S, user_DateOfBirth:D, user_BirthPlace:S, user_MotherName:S, user_MaidenName:S, user_IDCardNumber:S, user_TAJNumber:S, " & _
            "user_TaxNumber:S, user_PensionOrg:S, user_PensionNumber:S, user_DateOfJoin:D, user_DateOfLeave:D, user_Holidays:Y, user_Locale:S, " & _
            "user_Organizer:B, user_Division:S, user_RelnotesTimestamp:D, user_AllOffice:B, user_WorkTimeOnly:B")
        istOffice = AddTable(Me, "istOffice", "office_TechId:I, office_Name:S")
        istLocale = AddTable(Me, "istLocale", "locale_Name:S, locale_Desc:S")
        ' group_Include is a Boolean, so a new group row starts with False there.
        istGroup = AddTable(Me, "istGroup", "group_UniId:I, group_Name:S, group_Include:B")
    End Sub
End Class

Public Class OfficeDS
    Inherits DataSet
    Public ReadOnly istOffice, istCenter, istQUALARA, objAvail As SchemaTable

    Public Sub New()
        Me.DataSetName = "OfficeDS"
        ' office_SysActive defaults to True; office_DefaultDiscountPercent and office_SmtpPort
        ' start at 0, and the other Boolean flags start at False.
        istOffice = AddTable(Me, "istOffice", "office_UniId:I, office_TechId:I, office_SysActive:B, office_center_TechId:I, office_Name:S, " & _
            "office_PostCode:S, office_City:S, office_Address:S, office_Telephone:S, office_Fax:S, office_Email:S, office_Contact:S, office_NUCode:S, " & _
            "office_IATA:S, office_Active:B, office_QUALARA_UniId:I, office_trag_UniId:I, office_PCC:S, office_AtlasCode:S, office_NorrivikCode:S, " & _
            "office_BookkeepingCode:S, office_DefaultDiscountPercent:I, office_DiscountModifiable:B, office_FilterFlightTickets:B, " & _
            "office_CanCancellationInsurance:B, office_CanInsuranceFromReservation:B, office_DefaultPrinterName:S, office_DefaultPrinterTray:S, " & _
            "office_SmtpHost:S, office_SmtpPort:I, office_SmtpLogin:S, office_SmtpPassword:S, office_SmtpTo:S, office_SmtpSubject:S")
        istCenter = AddTable(Me, "istCenter", "center_TechId:I, center_Name:S, center_trag_UniId:I")
        istQUALARA = AddTable(Me, "istQUALARA", "qualara_UniId:I, qualara_Name:S")
        objAvail = AddTable(Me, "objAvail", "")
    End Sub
End Class

Public Class GroupDS
    Inherits DataSet
    Public ReadOnly istGroup, istRule, istRuleCategory As SchemaTable

    Public Sub New()
        Me.DataSetName = "GroupDS"
        istGroup = AddTable(Me, "istGroup", "group_UniId:I, group_Name:S")
        istRule = AddTable(Me, "istRule", "rule_UniId:I, rule_rulecat_UniId:I, rule_Name:S, rule_Include:B")
        istRuleCategory = AddTable(Me, "istRuleCategory", "rulecat_UniId:I, rulecat_Name:S")
    End Sub
End Class

Public Class TimeTableDS
    Inherits DataSet
    Public ReadOnly istTimeTable, istWorkStatus, istUser, isvTimeTable As SchemaTable

    Public Sub New()
        Me.DataSetName = "TimeTableDS"
        ' Each of the seven start times, end times and work-status ids has its own column,
        ' numbered 1 to 7. The times are DateTime columns with no default, and the ids are Int32
        ' columns starting at 0. office_Name carries no timetab prefix.
        istTimeTable = AddTable(Me, "istTimeTable", "timetab_UniId:I, timetab_SysActive:B, timetab_user_TechId:I, timetab_WeekOfYear:I, timetab_Date:D, " & _
            "timetab_StartTime1:D, timetab_StartTime2:D, timetab_StartTime3:D, timetab_StartTime4:D, timetab_StartTime5:D, timetab_StartTime6:D, timetab_StartTime7:D, " & _
            "timetab_EndTime1:D, timetab_EndTime2:D, timetab_EndTime3:D, timetab_EndTime4:D, timetab_EndTime5:D, timetab_EndTime6:D, timetab_EndTime7:D, " & _
            "timetab_workstatus_UniId1:I, timetab_workstatus_UniId2:I, timetab_workstatus_UniId3:I, timetab_workstatus_UniId4:I, " & _
            "timetab_workstatus_UniId5:I, timetab_workstatus_UniId6:I, timetab_workstatus_UniId7:I, timetab_PrePost:B, timetab_RegDate:D, office_Name:S")
        istWorkStatus = AddTable(Me, "istWorkStatus", "workstatus_UniId:I, workstatus_Name:S")
        istUser = AddTable(Me, "istUser", "user_TechId:I, user_Name:S")
        isvTimeTable = AddTable(Me, "isvTimeTable", "")
    End Sub
End Class

Public Class TokenTypeDS
    Inherits DataSet
    Public ReadOnly istTokenType, istClient As SchemaTable

    Public Sub New()
        Me.DataSetName = "TokenTypeDS"
        istTokenType = AddTable(Me, "istTokenType", "tokentype_UniId:I, tokentype_SysActive:B, tokentype_client_TechId:I, tokentype_Name:S, " & _
            "tokentype_Invoice:B, tokentype_Active:B, tokentype_Own:B")
        istClient = AddTable(Me, "istClient", "client_UniId:I, client_TechId:I, client_Name:S")
    End Sub
End Class

Public Class TemplateTextDS
    Inherits DataSet
    Public ReadOnly istTemplateText As SchemaTable

    Public Sub New()
        Me.DataSetName = "TemplateTextDS"
        istTemplateText = AddTable(Me, "istTemplateText", "templtext_UniId:I, templtext_Name:S, templtext_Value:S, templtext_Length:I")
    End Sub
End Class

Public Class TokenDS
    Inherits DataSet
    Public ReadOnly istToken, istTokenDetail, istTokenStatus As SchemaTable

    Public Sub New()
        Me.DataSetName = "TokenDS"
        istToken = AddTable(Me, "istToken", "token_UniId:I, token_Name:S, token_cashrec_UniId:I, token_inv_UniId:I")
        istTokenDetail = AddTable(Me, "istTokenDetail", "tokendet_UniId:I, tokendet_token_UniId:I, tokendet_office_TechId:I, tokendet_Number:S, " & _
            "tokendet_Code:S, tokendet_Price:M, tokendet_Sheet:I, tokendet_Validity:D, tokendet_ReservationNumber:S, tokendet_PayDate:D, " & _
            "tokendet_tokenstat_UniId:I, tokendet_Comment:S")
        istTokenStatus = AddTable(Me, "istTokenStatus", "tokenstat_UniId:I, tokenstat_Name:S")
    End Sub
End Class
