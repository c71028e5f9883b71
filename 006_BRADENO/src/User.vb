' Loads one user row from istUser by its unique id and copies its columns into public fields and a
' few read-only properties. Nullable columns are guarded, so a null leaves the field at its type's
' default. GetOfficeName uses the loaded office_TechId for a second lookup against istOffice. The
' two nested exception types wrap database failures with an English technical detail and a
' separate user-facing message.
Imports System.Data
Imports System.Data.SqlClient
Imports CaltaVik
Imports CaltaVik.Exceptions

Public Class User
    Private _UniId As Integer
    Private _TechId As Integer
    Private _SysActive As Boolean
    Public Login As String
    Public office_TechId As Integer
    Public changeoffice_TechId As Integer
    Public ChangeDateTo, ChangeDateFrom As DateTime
    Public LoginHash() As Byte
    Public PasswordHash() As Byte
    Public Name, Nick As String
    Public Active As Boolean
    Public Code As String
    Public Activity As String
    Public DateOfBirth As DateTime
    Public BirthPlace, MotherName, MaidenName As String
    Public IDCardNumber, TAJNumber, TaxNumber As String
    Public PensionOrg, PensionNumber As String
    Public DateOfJoin, DateOfLeave As DateTime
    Public Holidays As Integer
    Public Locale As String
    Public RelnotesTS As DateTime

    ''' <summary>
    ''' Each instance builds its own connection from Globals.ConnectionString and hands it to the
    ''' constructor's query.
    ''' </summary>
    Dim Connection As New SqlConnection(Globals.ConnectionString)

    Public ReadOnly Property UniId() As Integer
        Get
            Return _UniId
        End Get
    End Property

    Public ReadOnly Property TechId() As Integer
        Get
            Return _TechId
        End Get
    End Property

    ''' <summary>
    ''' CInt on a Boolean gives -1 for True and 0 for False, so callers see -1 for an active record,
    ''' not 1.
    ''' </summary>
    Public ReadOnly Property SysActive() As Integer
        Get
            Return CInt(_SysActive)
        End Get
    End Property

    ''' <summary>
    ''' Rows(0) assumes the id exists; an empty result fails there before any field is set. The
    ''' login name comes from the caller, while the row's user_Login column is read as a byte hash.
    ''' </summary>
    Public Sub New(ByVal uniid As Integer, ByVal userLogin As String)
        Dim row As DataRow = Globals.ExecuteReader("SELECT * FROM istUser WHERE user_UniId=" & uniid.ToString, Connection, Nothing, False, Nothing, -1).Rows(0)
        _UniId = CType(row("user_UniId"), Integer)
        ' When the column is null the field keeps its default, e.g. 0 for the ids or
        ' DateTime.MinValue for the dates.
        If Not row.IsNull("user_TechId") Then _TechId = CType(row("user_TechId"), Integer)
        _SysActive = CType(row("user_SysActive"), Boolean)
        If Not row.IsNull("user_office_TechId") Then office_TechId = row("user_office_TechId")
        If Not row.IsNull("user_changeoffice_TechId") Then changeoffice_TechId = row("user_changeoffice_TechId")
        If Not row.IsNull("user_ChangeDateTo") Then ChangeDateTo = row("user_ChangeDateTo")
        If Not row.IsNull("user_ChangeDateFrom") Then ChangeDateFrom = row("user_ChangeDateFrom")
        ' The columns read without an IsNull check must be non-null, since converting DBNull to
        ' Byte() or String throws.
        LoginHash = CType(row("user_Login"), Byte())
        PasswordHash = CType(row("user_Password"), Byte())
        Name = CType(row("user_Name"), String)
        Nick = CType(row("user_Nick"), String)
        Active = CType(row("user_Active"), Boolean)
        Code = CType(row("user_Code"), String)
        Activity = CType(row("user_Activity"), String)
        If Not row.IsNull("user_DateOfBirth") Then DateOfBirth = CType(row("user_DateOfBirth"), DateTime)
        BirthPlace = CType(row("user_BirthPlace"), String)
        MotherName = CType(row("user_MotherName"), String)
        MaidenName = CType(row("user_MaidenName"), String)
        IDCardNumber = CType(row("user_IDCardNumber"), String)
        TAJNumber = CType(row("user_TAJNumber"), String)
        TaxNumber = CType(row("user_TaxNumber"), String)
        PensionOrg = CType(row("user_PensionOrg"), String)
        PensionNumber = CType(row("user_PensionNumber"), String)
        If Not row.IsNull("user_DateOfJoin") Then DateOfJoin = CType(row("user_DateOfJoin"), DateTime)
        If Not row.IsNull("user_DateOfLeave") Then DateOfLeave = CType(row("user_DateOfLeave"), DateTime)
        If Not row.IsNull("user_Holidays") Then Holidays = CType(row("user_Holidays"), Integer)
        ' Contains lets the same code run against a table without a user_Locale column; a missing
        ' column or a null value both give "hu".
        If (row.Table.Columns.Contains("user_Locale")) AndAlso (Not row.IsNull("user_Locale")) Then
            Locale = row.Item("user_Locale")
        Else
            Locale = "hu"
        End If
        Login = userLogin
        ' This column is checked only for DBNull, not for presence, so it must exist in istUser.
        If (Not (IsDBNull(row("user_RelnotesTimestamp")))) Then _
            RelnotesTS = row("user_RelnotesTimestamp")
    End Sub

    Public Function GetOfficeName() As String
        ' Only active offices match; if the user's office column was null, office_TechId is 0 and
        ' that id is looked up.
        Dim officeName As String = Globals.ExecuteScalar("SELECT office_Name FROM istOffice WHERE office_TechId = " & office_TechId.ToString & "AND office_SysActive=1", Nothing, False)
        ' No matching row yields Nothing, which becomes an exception carrying both the user and
        ' office ids.
        If Not IsNothing(officeName) Then Return officeName Else Throw New OfficeUserNotFoundException(UniId, office_TechId)
    End Function

    Public Class UserObjectException
        Inherits daldelorMain.BradeNoException
        'specialis adatbaziskapcsolati hiba
        Public Sub New(ByVal sqlcmd As String, ByVal ex As Exception)
            ' The technical message appends the failed SQL text and the inner exception's full
            ' ToString, and the inner exception is also passed on as the cause.
            MyBase.New("UserObject", Environment.NewLine & _
                       "The last SQL command was:" & Environment.NewLine & sqlcmd & Environment.NewLine & Environment.NewLine & _
                       "The original exception was:" & Environment.NewLine & ex.ToString, _
                       "Hiba történt a felhasználótörzs módosítása során.", ex)
            ' Logs itself as soon as it is constructed, before the caller throws it.
            Globals.Log(Me)
        End Sub
    End Class

    Public Class OfficeUserNotFoundException
        Inherits daldelorMain.BradeNoException
        'specialis adatbaziskapcsolati hiba
        Public Sub New(ByVal userid As Integer, ByVal officeid As Integer)
            ' Both ids are embedded in the message; no inner exception is attached.
            MyBase.New("daldelorMain", "DataBase inconsistency detected: cannot find office" & _
                       "(" & officeid.ToString & ") for user(" & userid.ToString & ")", "Adatbázis hiba", Nothing)
        End Sub
    End Class

End Class
