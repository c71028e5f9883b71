Imports System.Data.SqlClient
Imports System.Text
Imports System.Text.RegularExpressions
Imports C1.Win.C1Input
Imports System.IO

''' <summary>
''' Shared-only class: every member is Shared, so its fields are process-wide state used by all
''' forms. That state includes the connection string, the cached message and permission tables and
''' the main form reference. The query helpers open a fresh SqlConnection from ConnectionString on
''' each call and, unless told to rethrow, show ErrorForm through Log when a query fails.
''' </summary>
Public Class Globals

    'Telefonszám és email formátumok ellenőrzése
    Private Const PHONE_NUMBER_REGEX As String = "^\+[0-9]{1,3} [0-9]{1,5} [0-9][0-9\-]+/?[0-9]{0,4}$"
    Private Const INTERNET_EMAIL_REGEX As String = "^([a-z0-9_\.\-]+)\@(([a-z0-9_\-]+\.)+)([a-z]+)$"

    ''' <summary>
    ''' Element 0 of the command-line array is the executable's own path, which MyDir relies on.
    ''' </summary>
    Public Shared MyParams() As String = Environment.GetCommandLineArgs()
    ''' <summary>
    ''' Computed once when the class is first touched; the trailing backslash lets callers append a
    ''' file name directly.
    ''' </summary>
    Public Shared MyDir As String = New System.IO.FileInfo(MyParams(0)).DirectoryName & "\"
    Public Shared RunTime As Boolean = False

    ''' <summary>
    ''' Every query helper builds its own SqlConnection from this string, so a change here takes
    ''' effect for all later queries.
    ''' </summary>
    Public Shared ConnectionString As String = "packet size=4096;user id=sa;data source=iServer1;persist security info=True;initial catalog=BRADENO;password="
    ''' <summary>
    ''' Must be assigned before any error is logged or any nufMain event is written, because Log and
    ''' WriteToLog call Version.ToString on it.
    ''' </summary>
    Public Shared Version As Version
    Public Shared VersionInReport As String

    'Globális üzenetkezelő változók
    Private Shared MessageTable As New BaseDataSet.istMessageDataTable
    ''' <summary>
    ''' Holds the rule ids the logged-in user may use; LoadPermissions refills it and GetAccess
    ''' looks ids up in it.
    ''' </summary>
    Private Shared PermissionTable As New BaseDataSet.istRuleDataTable
    ''' <summary>
    ''' Late-bound: WriteToLog reads its name, OfficeTechID_Client and User_View.TechId. While it is
    ''' Nothing, events are logged with office and user 0.
    ''' </summary>
    Public Shared MainForm As Object
    ''' <summary>
    ''' Log copies this template into ErrorForm and swaps the %DETAILS% placeholder for the
    ''' exception text.
    ''' </summary>
    Public Shared emailmsg As String = "==================" & Environment.NewLine & "BradeNo hibajelentés" & Environment.NewLine & "==================" & Environment.NewLine & Environment.NewLine & "Részletek:" & Environment.NewLine & "%DETAILS%" & Environment.NewLine
    ''' <summary>
    ''' Table name LoadMessages concatenates into its SELECT, so it must be a plain table name.
    ''' </summary>
    Public Shared MessageTableName As String = "istMessage"

    ' Esetleges online verziófrissítés
    Public Shared NewUpdate As Boolean = False

    ' Jelentésmondat összefűzéshez használandó változók
    Public Shared ReportDate1 As Date = DateSerial(1899, 1, 1)
    Public Shared ReportDate2 As Date = DateSerial(1899, 1, 1)

    Public Shared OfficeTechID_Client As Integer
    ''' <summary>
    ''' Has the same structure type that DecodeModulesCode returns, with one Boolean per program
    ''' module.
    ''' </summary>
    Public Shared EnabledModules As ProgramModulesStruct
    ''' <summary>
    ''' GetAccess grants every rule when this is 1, matching LoadPermissions loading all rules for
    ''' user 1.
    ''' </summary>
    Public Shared UserTechIdLogged As Integer

    ''' <summary>
    ''' Used by ExecuteReader whenever its adapterTimeout argument is left at -1; in ADO.NET a
    ''' CommandTimeout of 0 means no time limit.
    ''' </summary>
    Public Shared DataAdapterTimeout As Integer = 0



    ''' <summary>
    ''' Walks a control tree and enables or disables fields from their Tag strings, which take the
    ''' form "&lt;rule id&gt;-&lt;keywords&gt;". A field whose Tag holds kontrol gets the opposite
    ''' of TurnOn, and one holding KeyWord gets TurnOn; if both match, KeyWord wins because it is
    ''' applied second. Either way, a numeric rule id also requires GetAccess. For example, Tag
    ''' "12-INPUT" with KeyWord "INPUT" and TurnOn True gives Enabled = GetAccess(12).
    ''' </summary>
    Public Shared Sub OpenCloseInput(ByVal Obj As Object, ByVal TurnOn As Boolean, ByVal KeyWord As String, Optional ByVal kontrol As String = "CONTROL")

        ' Obj and its children are late-bound, so any object exposing Controls and Tag works, such
        ' as a Form, Panel or GroupBox.
        For Each Contr As Object In Obj.Controls

            Dim Rule As String = ""

            'A Label-t és a Tag nélküli Control-okat kihagyjuk
            If Not (Contr.GetType().Name = "Label") AndAlso Not IsNothing(Contr.Tag) Then

                ' For a container, a rule it fails disables the whole container and leaves its
                ' children unvisited. Otherwise the container's own Enabled is left alone and its
                ' children are processed with the same arguments.
                If Contr.Tag.IndexOf("CONTAINER") <> -1 Then

                    ' The rule id is the text before the first hyphen, so "7-CONTAINER" gives "7".
                    ' With no hyphen the length is 0, Rule is "" and IsNumeric fails, so no
                    ' permission check is made.
                    Rule = Contr.Tag.Substring(0, IIf(Contr.Tag.IndexOf("-") > -1, Contr.Tag.IndexOf("-"), 0))
                    If IsNumeric(Rule) Then
                        If GetAccess(Rule) = False Then
                            Contr.enabled = False
                            ' Jumps past the recursion so the children of a denied container keep
                            ' their current state.
                            GoTo NEXT_CONTROL
                        End If
                    End If
                    OpenCloseInput(Contr, TurnOn, KeyWord, kontrol)

                ElseIf Contr.Tag = "" Then
                    'A Tag üres, a vezérlést nem állítjuk be, következő részre lépünk

                Else
                    ' Reached only for a non-empty Tag; an empty Tag, handled just above, leaves
                    ' the control and any children untouched.
                    Rule = Contr.Tag.Substring(0, IIf(Contr.Tag.IndexOf("-") > -1, Contr.Tag.IndexOf("-"), 0))

                    If IsNumeric(Rule) Then
                        If Contr.Tag.IndexOf(kontrol) <> -1 Then
                            ' Uses And rather than AndAlso, so GetAccess runs even when TurnOn is
                            ' True; the field is enabled only if TurnOn is False and the rule
                            ' allows it.
                            Contr.Enabled = (Not TurnOn And GetAccess(Rule))
                        End If
                        If Contr.Tag.IndexOf(KeyWord) <> -1 Then
                            Contr.Enabled = (TurnOn And GetAccess(Rule))
                            ' Putting the bound row into edit before the user types lets a later
                            ' CancelCurrentEdit roll the row back.
                            If KeyWord = "INPUT" AndAlso Contr.Enabled Then BeginEdits(Contr)

                            ' BackColor is set late-bound; any exception from that assignment is
                            ' swallowed so the loop goes on.
                            Try
                                If KeyWord = "SEARCH" Then
                                    If Contr.enabled = True Then
                                        ' Search fields show PaleGoldenrod when usable and
                                        ' LightYellow when locked.
                                        Contr.backcolor = Color.PaleGoldenrod
                                    Else
                                        Contr.backcolor = Color.LightYellow
                                    End If
                                End If
                            Catch ex As Exception
                            End Try

                        End If
                    Else

                        ' No numeric rule prefix: the Tag keywords alone decide, with no
                        ' permission check.
                        If Contr.Tag.IndexOf(kontrol) <> -1 Then
                            Contr.Enabled = Not TurnOn
                        End If
                        If Contr.Tag.IndexOf(KeyWord) <> -1 Then
                            Contr.Enabled = TurnOn
                            If KeyWord = "INPUT" AndAlso Contr.Enabled Then BeginEdits(Contr)

                            Try
                                If KeyWord = "SEARCH" Then
                                    If Contr.enabled = True Then
                                        Contr.backcolor = Color.PaleGoldenrod
                                    Else
                                        Contr.backcolor = Color.LightYellow
                                    End If
                                End If
                            Catch ex As Exception
                            End Try

                        End If

                    End If
                End If

            End If
NEXT_CONTROL:
        Next

    End Sub


    ''' <summary>
    ''' Mono's binding writes a typed value into the row with no edit begun (.NET's begins the row's edit first): the row that
    ''' a field opened for input shows is put in edit, so that CancelCurrentEdit (Mégse) gives back its old values.
    ''' </summary>
    Private Shared Sub BeginEdits(ByVal Contr As Control)
        For Each b As Binding In Contr.DataBindings
            ' The position check skips empty or unpositioned lists, where Position is -1, and
            ' non-DataRowView sources, so calling this on any control is harmless.
            If b.IsBinding AndAlso b.BindingManagerBase.Position >= 0 AndAlso b.BindingManagerBase.Position < b.BindingManagerBase.Count AndAlso TypeOf b.BindingManagerBase.Current Is DataRowView Then CType(b.BindingManagerBase.Current, DataRowView).BeginEdit()
        Next
    End Sub

    ''' <summary>
    ''' Opens a new connection for each call and runs the text as a plain command. On failure it
    ''' either rethrows (NoCatch) or shows ErrorForm with the SQL and returns normally. The Finally
    ''' block closes and disposes the connection and command on both paths.
    ''' </summary>
    Public Shared Sub ExecuteNonQurey(ByVal CommandText As String, Optional ByVal Connection As SqlConnection = Nothing, Optional ByVal NoCatch As Boolean = False)

        Dim SqlC As New SqlCommand(CommandText, New SqlConnection(ConnectionString))
        SqlC.CommandType = CommandType.Text
        Try
            SqlC.Connection.Open()
            SqlC.ExecuteNonQuery()
        Catch ex As Exception
            ' A bare Throw keeps the original stack trace, and the Finally cleanup still runs
            ' before the exception leaves.
            If NoCatch Then Throw
            Log(ex, "Hiba lekérdezés közben!", "Globals.vb", CommandText)
        Finally
            SqlC.Connection.Close()
            SqlC.Connection.Dispose()
            SqlC.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' Queries the database only when no cached row belongs to FormName, so repeated calls for one
    ''' form hit the server once. New rows are appended to the shared cache; if two forms share a
    ''' mess_UniId, GetMessage uses whichever row was cached first.
    ''' </summary>
    Public Shared Sub LoadMessages(ByVal FormName As String, ByVal Connection As SqlConnection)

        'Ha még üres, akkor betölti az üzeneteket az aktuális formra
        If MessageTable.Rows.Count = 0 OrElse MessageTable.Select("mess_Form = '" & Replace(FormName, "'", "''") & "'").Length = 0 Then
            ExecuteReader("SELECT mess_UniId, mess_Form, mess_NameHUN, mess_NameENG, mess_NameGER FROM " & MessageTableName & " WHERE mess_Form = '" & Replace(FormName, "'", "''") & "'", Connection, MessageTable)
        End If

    End Sub


    ''' <summary>
    ''' Shows a modal ErrorForm filled from the custom exception's own email template, user message
    ''' and text. Unlike the other overloads it adds no Version or SQL lines.
    ''' </summary>
    Public Overloads Shared Sub Log(ByVal ex As Exceptions.CaltaVikException)
        Dim ErrDlg As New ErrorForm
        ErrDlg.affected_form = ex.AffectedForm
        ErrDlg.emailmsg = ex.Email
        ErrDlg.emailmsg = ErrDlg.emailmsg.Replace("%DETAILS%", ex.ToString)
        ErrDlg.MsgL.Text = ex.UserMessage
        ErrDlg.DetailTB.Text = ex.ToString()
        ErrDlg.ShowDialog()
    End Sub

    ''' <summary>
    ''' Shows a modal error dialog: the email body comes from the shared template with %DETAILS%
    ''' replaced by ex.ToString. The detail box gets a Version line, an "SQL:" line and the
    ''' exception text. Because "" is not Nothing, the shorter overloads that pass "" still add
    ''' empty SQL sections. If ex is Nothing, the placeholder stays in the email.
    ''' </summary>
    Public Overloads Shared Sub Log(ByVal ex As Exception, ByVal errmsg As String, ByVal affected_form As String, ByVal sql As String)

        Dim ErrDlg As New ErrorForm
        ErrDlg.affected_form = affected_form
        ErrDlg.emailmsg = emailmsg

        If Not IsNothing(ex) Then
            ErrDlg.emailmsg = ErrDlg.emailmsg.Replace("%DETAILS%", ex.ToString)
        End If

        ErrDlg.MsgL.Text = errmsg
        ErrDlg.DetailTB.Text = ""

        ' Throws NullReferenceException if Version was never set, so startup code must assign it
        ' first.
        ErrDlg.DetailTB.Text &= "Version: " & Version.ToString & Environment.NewLine

        If Not IsNothing(sql) Then
            ErrDlg.emailmsg &= Environment.NewLine & "Last SQL command:" & Environment.NewLine & sql
            ErrDlg.DetailTB.Text &= "SQL: " & sql & Environment.NewLine
        End If

        If Not IsNothing(ex) Then
            ErrDlg.DetailTB.Text &= ex.ToString
        End If

        ErrDlg.ShowDialog()

    End Sub

    ''' <summary>
    ''' Passes "" for sql, so the dialog still shows an empty "SQL:" line.
    ''' </summary>
    Public Overloads Shared Sub Log(ByVal ex As Exception, ByVal errmsg As String, ByVal affected_form As String)

        Log(ex, errmsg, affected_form, "")

    End Sub

    Public Overloads Shared Sub Log(ByVal ex As Exception, ByVal errmsg As String)

        Log(ex, errmsg, "", "")

    End Sub

    ''' <summary>
    ''' ex must not be Nothing here, because Ex2Msg calls ex.GetType to pick the message.
    ''' </summary>
    Public Overloads Shared Sub Log(ByVal ex As Exception)

        Log(ex, Ex2Msg(ex), "", "")

    End Sub

    ''' <summary>
    ''' Fills a late-bound list control, which must offer ClearItems, AddItem and SelectedIndex.
    ''' With PostCode True it lists the city names for the postcode in Value; otherwise it lists the
    ''' postcodes for the city name in Value. Only active Hungarian rows are used, with duplicates
    ''' removed and the list sorted. The first entry is selected when there is one; an empty result
    ''' leaves the control empty.
    ''' </summary>
    Public Shared Sub GetPostCodeOrCity(ByVal Control As Object, ByVal PostCode As Boolean, ByVal Value As String, Optional ByVal CityTable As String = "istCity")

        Dim dt As New DataTable
        Dim i As Short
        Dim dr As DataRow
        Dim dc As DataColumn
        dt.Rows.Clear()
        Control.ClearItems()
        If PostCode = True Then

            ' CityTable is spliced into the SQL unquoted, so it must be a table name; Value has
            ' its quotes doubled.
            ExecuteReader("SELECT DISTINCT city_Name FROM " & CityTable & " WHERE city_sysactive=1 AND city_Hungarian=1 AND city_PostCode='" & Value.Replace("'", "''") & "' ORDER BY city_Name", , dt)

            For i = 0 To dt.Rows.Count - 1
                dr = dt.Rows(i)
                dc = dr.Table.Columns("city_Name")
                Control.AddItem(dr(dc))
            Next i
        Else

            ExecuteReader("SELECT DISTINCT city_PostCode FROM " & CityTable & " WHERE city_sysactive=1 AND city_Hungarian=1 AND city_Name='" & Value.Replace("'", "''") & "' ORDER BY city_PostCode", , dt)

            For i = 0 To dt.Rows.Count - 1
                dr = dt.Rows(i)
                dc = dr.Table.Columns("city_PostCode")
                Control.AddItem(dr(dc))
            Next i

        End If

        ' Selecting index 0 only when rows exist avoids an out-of-range SelectedIndex on an empty
        ' list.
        If dt.Rows.Count > 0 Then
            Control.SelectedIndex = 0
        End If

    End Sub

    ''' <summary>
    ''' Writes an event row in one of three ways. With a main form named nufMain it calls the
    ''' admin-log stored procedure, using "IP (machine:version)" as the user name. With any other
    ''' main form it inserts into istEventLog with the form's office and user ids. With no main form
    ''' it inserts with office and user 0. Param1 to Param4 must not be Nothing, because each has
    ''' Replace called on it.
    ''' </summary>
    Public Shared Sub WriteToLog(ByVal EventTypeId As Integer, ByVal FormName As String, Optional ByVal Param1 As String = "", Optional ByVal Param2 As String = "", Optional ByVal Param3 As String = "", Optional ByVal Param4 As String = "", Optional ByVal sqlc As SqlCommand = Nothing)

        If MainForm IsNot Nothing Then

            Dim sql As String
            Dim logusername As String

            If MainForm.name = "nufMain" Then
                logusername = GetIPAddress() & " (" & Environment.MachineName & ":" & Version.ToString & ")"
                sql = "EXEC [dbo].[nutAdminLogSP_Insert] " & EventTypeId.ToString & ",'" & logusername & "','" & Replace(FormName, "'", "''") & "', '" & Param1.Replace("'", "''") & "','" & Param2.Replace("'", "''") & "','" & Param3.Replace("'", "''") & "','" & Param4.Replace("'", "''") & "'"
            Else

                sql = "INSERT INTO istEventLog (eventlog_eventtype_UniId, eventlog_office_TechId, eventlog_user_TechId, eventlog_Form, eventlog_Param1, eventlog_Param2, eventlog_Param3, eventlog_Param4) VALUES (" & EventTypeId.ToString & "," & MainForm.OfficeTechID_Client.ToString & "," & MainForm.User_View.TechId.ToString & ",'" & Replace(FormName, "'", "''") & "', '" & Param1.Replace("'", "''") & "','" & Param2.Replace("'", "''") & "','" & Param3.Replace("'", "''") & "','" & Param4.Replace("'", "''") & "')"

            End If

            ' A supplied command is reused: its CommandText is overwritten, it must already have
            ' an open connection, and errors reach the caller instead of the error dialog.
            If Not IsNothing(sqlc) Then
                sqlc.CommandText = sql
                sqlc.ExecuteNonQuery()
            Else

                ExecuteNonQurey(sql)
            End If

        Else

            ' Without a main form the sqlc argument is ignored and the insert always goes through
            ' ExecuteNonQurey.
            ExecuteNonQurey("INSERT INTO istEventLog (eventlog_eventtype_UniId, eventlog_office_TechId, eventlog_user_TechId, eventlog_Form, eventlog_Param1, eventlog_Param2, eventlog_Param3, eventlog_Param4) VALUES (" & EventTypeId.ToString & ",0,0,'" & Replace(FormName, "'", "''") & "', '" & Param1.Replace("'", "''") & "','" & Param2.Replace("'", "''") & "','" & Param3.Replace("'", "''") & "','" & Param4.Replace("'", "''") & "')")

        End If

    End Sub


    ''' <summary>
    ''' Sets Enabled only on the grid's direct children whose type is exactly VScrollBar or
    ''' HScrollBar; other children keep their state.
    ''' </summary>
    Public Shared Sub EnableDatagridScrollbars(ByVal MyDataGrid As DataGrid)

        For Each c As Control In MyDataGrid.Controls

            If c.GetType() Is GetType(System.Windows.Forms.VScrollBar) Or c.GetType() Is GetType(System.Windows.Forms.HScrollBar) Then
                c.Enabled = True
            End If
        Next

    End Sub

    ''' <summary>
    ''' Month and day are not zero-padded, so month 3 and day 7 produce "…-3-7".
    ''' </summary>
    Public Shared Function DateToSqlDateString(ByVal d As Date) As String

        Return d.Year & "-" & d.Month & "-" & d.Day

    End Function

#Region "String Functions"

    ''' <summary>
    ''' A CRLF pair becomes two spaces, so the text keeps its length. A tab, a lone CR or LF, and a
    ''' semicolon each become one space. An empty string or Nothing comes back unchanged, since VB
    ''' treats Nothing as equal to "".
    ''' </summary>
    Public Shared Function RemoveEnterAndTab(ByVal s As String) As String
        If s <> "" Then
            s = s.Replace(Chr(13) & Chr(10), "  ")
            s = s.Replace(Chr(Keys.Tab), " ")
            s = s.Replace(Chr(13), " ")
            s = s.Replace(Chr(10), " ")
            s = s.Replace(";", " ")
        End If
        Return s

    End Function


    ''' <summary>
    ''' Parts are joined without padding, so the result can be ambiguous: month 1 day 12 and month
    ''' 11 day 2 of the same year both give year &amp; "112".
    ''' </summary>
    Public Shared Function RemoveSeparatorsFromDate(ByVal d As Date) As String
        Dim s As String = ""
        s = s & d.Year.ToString
        s = s & d.Month.ToString
        s = s & d.Day.ToString

        Return s

    End Function


    '*******************************************************
    'Name: ReplaceString
    'Purpose:    Replace Substr to calculated position
    '
    'Inputs:    
    ' start – Calculated position Index
    ' str – String to operate on
    ' substr – Substring to place into ‘str’ at position
    '
    'Outputs:
    ' Returns String with substr placed at str(start)
    '*******************************************************
    Public Shared Function ReplaceString(ByVal start As Integer, ByVal str As String, ByVal substr As String) As String

        ' Overwrites characters in place, starting at index start, and stops at the end of str, so
        ' the result never gets longer. ReplaceString(2, "abcdef", "XYZW") gives "abXYZW", and
        ' ReplaceString(4, "abcdef", "XYZ") gives "abcdXY".
        Dim charArray() As Char = str.ToCharArray
        Dim i As Integer

        If True Then
            i = 0
            Do While start < str.Length And i < substr.Length
                charArray(start) = substr(i)
                start = start + 1
                i = i + 1
            Loop


        End If

        Return New String(charArray)
    End Function


    ''' <summary>
    ''' When truncate is set and text is too long, the left part is kept whatever the alignment.
    ''' Padding then adds c on the right for Left alignment and on the left otherwise. For example,
    ''' ("42", 5, Right, "0"c, True) gives "00042".
    ''' </summary>
    Public Overloads Shared Function FillRemainders(ByVal text As String, ByVal length As Integer, ByVal alignment As Enums.AlignmentType, ByVal c As Char, ByVal truncate As Boolean) As String

        If truncate AndAlso length < text.Length Then text = text.Substring(0, length)

        Do While text.Length < length
            If alignment = Enums.AlignmentType.Left Then text &= c Else text = c & text
        Loop

        Return text

    End Function

    Public Overloads Shared Function FillRemainders(ByVal text As String, ByVal length As Integer, ByVal alignment As Enums.AlignmentType) As String

        ' Pads with spaces and truncates an over-long text to length.
        Return FillRemainders(text, length, alignment, " ", True)

    End Function

    Public Overloads Shared Function FillRemainders(ByVal text As String, ByVal length As Integer) As String

        ' Left-aligned: trailing spaces are added, or the text is cut to length.
        Return FillRemainders(text, length, Enums.AlignmentType.Left, " ", True)

    End Function


    Public Shared Function GetBookkeeper(ByVal Connection As SqlConnection) As Integer

        ' ExecuteScalar yields Nothing when no active center row exists, which converts to 0; a
        ' DBNull value would fail the Integer conversion.
        Return ExecuteScalar("SELECT center_Bookkeeper_UniId FROM istCenter WHERE (center_SysActive = 1)", Connection)

    End Function

    Public Shared Function GetPaySupplierAfterConfirmed(ByVal Connection As SqlConnection) As Integer
        ' Same lookup pattern as GetBookkeeper, so no active center row gives 0.
        Return ExecuteScalar("SELECT center_PaySupplierAfterConfirmed FROM istCenter WHERE (center_SysActive = 1)", Connection)
    End Function

    ''' <summary>
    ''' Reads the four margins from the first active istCenter row; at least one such row must
    ''' exist, or Rows(0) throws.
    ''' </summary>
    Public Shared Function GetReportMargins(ByVal Connection As SqlConnection) As CrystalDecisions.Shared.PageMargins

        ' PageMargins is a structure, so Nothing here means all four margins start at zero before
        ' being overwritten.
        Dim MarginStruct As CrystalDecisions.Shared.PageMargins = Nothing
        Dim MarginDataTable As DataTable = ExecuteReader("SELECT center_TopMargin, center_BottomMargin, center_LeftMargin, center_RightMargin FROM istCenter WHERE center_SysActive=1", Connection)

        MarginStruct.topMargin = MarginDataTable.Rows(0).Item("center_TopMargin")
        MarginStruct.bottomMargin = MarginDataTable.Rows(0).Item("center_BottomMargin")
        MarginStruct.leftMargin = MarginDataTable.Rows(0).Item("center_LeftMargin")
        MarginStruct.rightMargin = MarginDataTable.Rows(0).Item("center_RightMargin")

        Return MarginStruct

    End Function

    ''' <summary>
    ''' Prepends zeros until the text reaches NewLength; NewNumber starts as Nothing, which &amp;
    ''' treats as "". (42, 5) gives "00042", a number already at least NewLength long is returned
    ''' unchanged, and -5 with length 4 gives "00-5".
    ''' </summary>
    Public Shared Function FillNumberWithZero(ByVal Number As Integer, ByVal NewLength As Integer) As String

        Dim NumberAsString As String = Number.ToString
        Dim i As Integer
        Dim NewNumber As String

        For i = NumberAsString.Length To NewLength - 1
            NewNumber &= "0"
        Next

        Return NewNumber & NumberAsString
    End Function

    ''' <summary>
    ''' Title-cases each space-separated word, and within a word each piece split by hyphen or dot.
    ''' The connectives in Exceptions are lowered except as the first word, and with IsAddress the
    ''' street terms in AddressExceptions are lowered anywhere. Runs of spaces collapse to one. "FŐ
    ''' UTCA 5/A" with IsAddress gives "Fő utca 5/A".
    ''' </summary>
    Public Shared Function CapitalizeString(ByVal ss As String, Optional ByVal IsAddress As Boolean = False) As String

        Dim Exceptions(3) As String
        Exceptions(0) = "és"
        Exceptions(1) = "a"
        Exceptions(2) = "az"
        Exceptions(3) = "and"

        Dim AddressExceptions(12) As String
        AddressExceptions(0) = "utca"
        AddressExceptions(1) = "út"
        AddressExceptions(2) = "ut"
        AddressExceptions(3) = "u."
        AddressExceptions(4) = "em."
        AddressExceptions(5) = "fszt."
        AddressExceptions(6) = "hrsz."
        AddressExceptions(7) = "tér"
        AddressExceptions(8) = "krt."
        AddressExceptions(9) = "fszt."
        AddressExceptions(10) = "sétány"
        AddressExceptions(11) = "félemelet"
        AddressExceptions(12) = "ép."

        ss = ss.Trim
        Dim Words() As String = ss.Split(New Char() {" "c})
        Dim Word As String
        Dim Result As String = ""
        Dim n As Integer = 0

        For Each Word In Words
            Word = Word.Trim

            If Word.Length > 0 Then

                ' n counts non-empty words, so a connective like "a" is capitalized only when it
                ' opens the text. An address term is lowered even in first place.
                If (Array.IndexOf(Exceptions, Word.ToLower) = -1 Or n = 0) And (Not IsAddress Or (IsAddress And Array.IndexOf(AddressExceptions, Word.ToLower) = -1)) Then

                    Dim Subwords() As String = Word.Split(New Char() {"-"c})
                    Dim i As Integer = 0

                    For Each Subword As String In Subwords
                        Subword = Subword.Trim()
                        Dim LastSubword As Boolean = (i = UBound(Subwords))

                        If Subword.Length > 0 Then
                            Dim Concatwords() As String = Subword.Split(New Char() {"."c})
                            Dim j As Integer = 0

                            For Each Concatword As String In Concatwords
                                Concatword = Concatword.Trim()
                                Dim LastConcatword As Boolean = (j = UBound(Concatwords))

                                If Concatword.Length > 0 Then

                                    Dim m As Integer = 0
                                    ' Skips leading digits and punctuation, so "(budapest)"
                                    ' becomes "(Budapest)" and "12" stays unchanged.
                                    Do While m < Concatword.Length AndAlso Not IsAlpha(Concatword(m))
                                        m = m + 1
                                    Loop

                                    If m < Concatword.Length Then
                                        ' Everything after the first letter is lowered, so
                                        ' "McDonald" becomes "Mcdonald".
                                        Concatword = Concatword.Substring(0, m) & Concatword.Substring(m, 1).ToUpper & Concatword.Substring(m + 1).ToLower
                                    End If

                                    ' Split removed the dots, so one is put back after every piece
                                    ' but the last; "12." splits into "12" and "" and comes back
                                    ' as "12.".
                                    If Not LastConcatword Then
                                        Result &= Concatword & "."
                                    Else
                                        Result &= Concatword
                                    End If
                                End If

                                j = j + 1
                            Next

                        End If
                        If Not LastSubword Then
                            Result &= "-"
                        End If
                        i = i + 1
                    Next

                Else
                    Result &= Word.ToLower
                End If

                Result &= " "
                n = n + 1

            End If
        Next

        Return Result.Trim
    End Function


    ''' <summary>
    ''' True for A–Z in either case and for the accented capitals listed in ExceptionString, after
    ''' UCase. The space inside that string also makes " " count, but CapitalizeString never passes
    ''' one because its pieces come from splitting on spaces.
    ''' </summary>
    Public Shared Function IsAlpha(ByVal s As Char) As Boolean

        Dim ExceptionString As String = "ÁRVÍZTŰRŐ TÜKÖRFÚRÓGÉP"
        Return (UCase(s) >= "A" And UCase(s) <= "Z") Or ExceptionString.IndexOf(UCase(s)) <> -1

    End Function


    ''' <summary>
    ''' Reports only the largest whole unit and truncates the rest: 1 day 23 hours gives "1 nap",
    ''' and 59 minutes gives "59 perc".
    ''' </summary>
    Public Shared Function CalculateUptime(ByVal diff As TimeSpan) As String
        Dim res As String
        If diff.Days >= 1 Then
            res = diff.Days.ToString & " nap"
        Else
            If diff.Hours >= 1 Then
                res = diff.Hours.ToString & " óra"
            Else
                res = diff.Minutes.ToString & " perc"
            End If
        End If
        Return res
    End Function


    ''' <summary>
    ''' DateDiff by year counts calendar-year boundaries, and one is subtracted if this year's
    ''' birthday is still ahead. Someone born 15 June, on 10 March thirty calendar years later, is
    ''' 30 - 1 = 29. For a 29 February birthday in a non-leap year, DateSerial rolls over to 1
    ''' March.
    ''' </summary>
    Public Shared Function CalculateAge(ByVal Today As DateTime, ByVal DateOfBirth As DateTime) As Integer
        CalculateAge = DateDiff(DateInterval.Year, DateOfBirth, Today)
        CalculateAge = CalculateAge - (IIf(Today < DateSerial(Year(Today), Month(DateOfBirth), DateAndTime.Day(DateOfBirth)), 1, 0))
    End Function


    Public Shared Function GenCmd(ByVal Obj As Object) As String

        Dim Contr As Object, result As String = ""

        For Each Contr In Obj.Controls

            If Not (Contr.GetType().Name = "Label") AndAlso Not IsNothing(Contr.Tag) Then

                'Ha konténer: hívja rekurzívan magát
                If Contr.Tag.IndexOf("CONTAINER") <> -1 Then

                    result &= GenCmd(Contr)

                    'Üres tag-nél ugyan úgy kihagyja a rutin
                ElseIf Contr.Tag <> "" AndAlso Contr.Tag.IndexOf("SEARCH") <> -1 Then

                    If Not IsEmpty(Contr) Then
                        result &= WhichControl(Contr)
                    End If

                End If

            End If

        Next

        Return result

    End Function

    ''' <summary>
    ''' Decides per control type whether a search field counts as unfilled. Text shorter than two
    ''' characters is empty, so a one-letter search is ignored. A ComboBox at index -1 or 0 is
    ''' empty. A DateTimePicker is empty when its Text equals the fixed placeholder string, which
    ''' depends on the display format. An unchecked box is empty. A C1DateEdit with no text is
    ''' empty. Any other type falls through and returns False, so it is always included.
    ''' </summary>
    Private Shared Function IsEmpty(ByVal Control As Object) As Boolean

        Select Case Control.GetType().Name
            Case "TextBox", "C1TextBox"
                If Control.Text.Length >= 2 Then
                    Return False
                Else
                    Return True
                End If
            Case "ComboBox"
                If Control.SelectedIndex = -1 Or Control.SelectedIndex = 0 Then
                    Return True
                Else
                    Return False
                End If
            Case "DateTimePicker"
                If Control.Text = "1900.01.01." Then
                    Return True
                Else
                    Return False
                End If
            Case "CheckBox", "RadioButton"
                If Control.Checked Then
                    Return False
                Else
                    Return True
                End If
            Case "C1DateEdit"
                If Control.Text.Length = 0 Then
                    Return True
                Else
                    Return False
                End If
        End Select

    End Function

    Private Shared Function WhichControl(ByVal Control As Object) As String

        Dim c As String
        Dim rez As String
        Dim s As String
        Dim n As String
        Dim l As String
        Dim t As String

        Select Case Control.GetType().Name
            Case "TextBox"
                t = Microsoft.VisualBasic.Left(Control.Name, 2)

                If t = "c_" Then
                    ' The result accumulates in the function's own return variable, which starts
                    ' as Nothing and concatenates as "".
                    WhichControl &= ", @" & Microsoft.VisualBasic.Right(Control.Name, Control.Name.Length - 2) & " = '" & Control.Text.Replace("'", "''") & "'"
                ElseIf t = "n_" Then
                    WhichControl &= ", @" & Microsoft.VisualBasic.Right(Control.Name, Control.Name.Length - 2) & " = " & NumericSqlLiteral(Control.Text)
                End If

            Case "ComboBox"
                c = Microsoft.VisualBasic.Left(Control.Name, 2)

                If c = "c_" Then
                    WhichControl &= ", @" & Microsoft.VisualBasic.Right(Control.Name, Control.Name.Length - 2) & " = '" & Control.Text.Replace("'", "''") & "'"
                ElseIf c = "n_" Then
                    WhichControl &= ", @" & Microsoft.VisualBasic.Right(Control.Name, Control.Name.Length - 2) & " = " & Control.SelectedValue.ToString
                ElseIf c = "i_" Then
                    WhichControl &= ", @" & Microsoft.VisualBasic.Right(Control.Name, Control.Name.Length - 2) & " = " & Control.SelectedIndex.ToString
                End If

            Case "ListBox"
                l = Microsoft.VisualBasic.Left(Control.Name, 2)

                If l = "c_" Then
                    WhichControl &= ", @" & Microsoft.VisualBasic.Right(Control.Name, Control.Name.Length - 2) & " = '" & Control.Text.Replace("'", "''") & "'"
                ElseIf l = "n_" Then
                    WhichControl &= ", @" & Microsoft.VisualBasic.Right(Control.Name, Control.Name.Length - 2) & " = " & Control.SelectedValue.ToString
                End If

            Case "DateTimePicker"
                rez = Microsoft.VisualBasic.Left(Control.Name, 2)

                If rez = "t_" Then
                    ' Both time and date text come from the current culture's long-time and
                    ' short-date formats.
                    WhichControl &= ", @" & Microsoft.VisualBasic.Right(Control.Name, Control.Name.Length - 2) & " = '" & Control.Value.ToLongTimeString & "'"
                ElseIf rez = "d_" Then
                    WhichControl &= ", @" & Microsoft.VisualBasic.Right(Control.Name, Control.Name.Length - 2) & " = '" & Control.Value.ToShortDateString & "'"
                End If

            Case "CheckBox"
                ' Checked.ToString writes the words True or False, not 1 or 0.
                WhichControl &= ", @" & Control.Name & " = " & Control.Checked.ToString
            Case "RadioButton"
                WhichControl &= ", @" & Control.Name & " = " & Control.Checked.ToString
            Case "NumericUpDown"
                ' A decimal comma from the current culture becomes a dot, so 2,5 is sent as 2.5.
                WhichControl &= ", @" & Control.Name & " = " & Control.Value.ToString.Replace(",", ".")

            Case "C1DateEdit"
                s = Microsoft.VisualBasic.Left(Control.Name, 2)
                If s = "t_" Then
                    WhichControl &= ", @" & Microsoft.VisualBasic.Right(Control.Name, Control.Name.Length - 2) & " = '" & Control.Value.ToLongTimeString & "'"
                ElseIf s = "d_" Then
                    WhichControl &= ", @" & Microsoft.VisualBasic.Right(Control.Name, Control.Name.Length - 2) & " = '" & Control.Value.ToShortDateString & "'"
                End If

            Case "C1TextBox"
                n = Microsoft.VisualBasic.Left(Control.Name, 2)

                If n = "c_" Then
                    WhichControl &= ", @" & Microsoft.VisualBasic.Right(Control.Name, Control.Name.Length - 2) & " = '" & Control.Text.Replace("'", "''") & "'"
                ElseIf n = "n_" Then
                    WhichControl &= ", @" & Microsoft.VisualBasic.Right(Control.Name, Control.Name.Length - 2) & " = " & NumericSqlLiteral(Control.Text)
                End If

        End Select

    End Function

    ''' <summary>
    ''' A comma becomes a dot before parsing with invariant rules. A valid number is returned bare,
    ''' so "1,5" gives 1.5. Anything unparsable, such as "12abc" or "1 000" (Float does not allow
    ''' group separators), comes back as a quoted string with its quotes doubled.
    ''' </summary>
    Private Shared Function NumericSqlLiteral(ByVal text As String) As String
        Dim normalized As String = text.Replace(",", ".")
        Dim value As Decimal
        If Decimal.TryParse(normalized, Globalization.NumberStyles.Float, Globalization.CultureInfo.InvariantCulture, value) Then
            Return value.ToString(Globalization.CultureInfo.InvariantCulture)
        End If
        Return "'" & normalized.Replace("'", "''") & "'"
    End Function

    ''' <summary>
    ''' Spells out an integer in Hungarian: the input is rounded, zero gives "nulla", and negatives
    ''' get "mínusz ". Up to 12 digits are handled, so the largest group word is "milliárd". Digits
    ''' are walked from the highest power i down to 0, each one becoming a units, tens or hundreds
    ''' word by i Mod 3. Text that is not a number, or a longer number, gives a fixed message
    ''' instead of words.
    ''' </summary>
    Public Shared Function ConvertWord(ByVal Number As String) As String

        Try
            ' Math.Round rounds halves to even, so "2.5" becomes "2" and "3.5" becomes "4"; CDbl
            ' parses in the current culture.
            Number = Math.Round(CDbl(Number)).ToString

        Catch
            Return "A megadott karaktersorozat nem szám!"
        End Try

        If Math.Floor(CDbl(Number)) = 0 Then
            Return "nulla"
        End If

        Try
            If Microsoft.VisualBasic.Left(Number, 1) = "-" Then
                Number = Microsoft.VisualBasic.Right(Number, Number.Length - 1)
                ConvertWord = "mínusz "

            End If

            If Number.Length > 12 Then
                ConvertWord = "A megadott szám túl nagy!"
            Else

                Dim UnitsWords() As String = {"", "egy", "kettő", "három", "négy", "öt", "hat", "hét", "nyolc", "kilenc"}
                Dim UnderTwentysWords() As String = {"", "tizen", "huszon", "harminc", "negyven", "ötven", "hatvan", "hetven", "nyolcvan", "kilencven"}
                Dim OverTwentysWords() As String = {"", "tíz", "húsz", "harminc", "negyven", "ötven", "hatvan", "hetven", "nyolcvan", "kilencven"}
                Dim SignificantWords() As String = {"", "ezer-", "millió-", "milliárd-"}
                Dim NeedSignificant As Boolean = False
                Dim i As Short
                Dim j As Short
                Dim iMAX As Short

                For i = Number.Length - 1 To 0 Step -1
                    If i Mod 3 = 1 Then
                        ' This is the digit right after the tens digit. If it is 0, the standalone
                        ' form is used ("húsz" for 20); otherwise the joining form is used
                        ' ("huszon" + "öt" for 25).
                        If Number.Substring(Number.Length - i, 1) = "0" Then
                            ' The tail from the 10^i digit, integer-divided by 10^i, leaves just
                            ' that digit: for "345" with i = 1, "45" \ 10 = 4.
                            ConvertWord &= OverTwentysWords(Number.Substring(Number.Length - (i + 1)) \ 10 ^ i)
                        Else
                            ConvertWord &= UnderTwentysWords(Number.Substring(Number.Length - (i + 1)) \ 10 ^ i)
                        End If

                    Else
                        ConvertWord &= UnitsWords(Number.Substring(Number.Length - (i + 1)) \ 10 ^ i)

                    End If

                    If i > 0 Then
                        'Csak az utolsó ciklusban hagy ki nulla százast (vagyis tízesre végződő számnál)
                        If Number.Substring(Number.Length - 1 - i, 1) <> "0" Then
                            ' "száz" follows the hundreds word only when the hundreds digit is not
                            ' 0, so 1500 gives "öt" + "száz" in the last group while 1050 adds
                            ' none.
                            If i Mod 3 = 2 Then ConvertWord &= "száz"
                        End If

                    End If

                    If i Mod 3 = 0 And i > 0 Then

                        ' In the leading group, only the digits that exist are checked; lower
                        ' groups check all three. For "2000000" at i = 6, iMAX is 0 and only "2"
                        ' is tested. At i = 3 the group "000" is all zero, so no "ezer-" is added,
                        ' giving "kettőmillió".
                        iMAX = IIf((Number.Length - 1) \ 3 = i \ 3, (Number.Length - 1) Mod 3, 2)
                        For j = 0 To iMAX
                            If Number.Substring(Number.Length - 1 - i - j, 1) <> "0" Then
                                NeedSignificant = True
                                Exit For
                            End If
                        Next

                        If NeedSignificant Then
                            ' The group words end in a hyphen, so 1500 becomes "egyezer-ötszáz".
                            ConvertWord &= SignificantWords(Fix(i / 3))
                            NeedSignificant = False
                        End If

                    End If

                Next

            End If

        Catch ex As Exception
            ' Any failure during spelling returns a message with the exception text instead of
            ' words.
            Return "Hiba a konvertáláskor! " & ex.ToString
        End Try

        ' Removes the hyphen left when nothing follows a group word: 1000 builds "egyezer-" and
        ' returns "egyezer".
        If Microsoft.VisualBasic.Right(ConvertWord, 1) = "-" Then
            ConvertWord = Microsoft.VisualBasic.Left(ConvertWord, ConvertWord.Length - 1)
        End If

    End Function


    ''' <summary>
    ''' Returns the first column of the first row, or Nothing when there are no rows. After a logged
    ''' failure it also returns Nothing, the function's default. Finally runs after the Return, so
    ''' the connection is closed in every case.
    ''' </summary>
    Public Shared Function ExecuteScalar(ByVal CommandText As String, Optional ByVal Connection As SqlConnection = Nothing, Optional ByVal NoCatch As Boolean = False) As Object

        Dim SqlC As New SqlCommand(CommandText, New SqlConnection(ConnectionString))
        SqlC.CommandType = CommandType.Text

        Try
            SqlC.Connection.Open()
            Return SqlC.ExecuteScalar()

        Catch ex As Exception
            If NoCatch Then Throw
            Log(ex, "Hiba lekérdezés közben!", "Globals.vb", CommandText)
        Finally
            SqlC.Connection.Close()
            SqlC.Connection.Dispose()
            SqlC.Dispose()
        End Try


    End Function


    ''' <summary>
    ''' Uppercases the name, maps each Hungarian accented vowel to its plain letter and deletes
    ''' every other character outside digits and A–Z. "Új Élet 2." becomes "UJELET2".
    ''' </summary>
    Public Shared Function NameCompression(ByVal Name As String) As String

        'És ékezetes verzió.
        Dim Kept() As String = New String(44) {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "Ö", "Ü", "Ó", "Q", "W", "E", "R", "T", "Z", "U", "I", "O", "P", "Ő", "Ú", "A", "S", "D", "F", "G", "H", "J", "K", "L", "É", "Á", "Ű", "Í", "Y", "X", "C", "V", "B", "N", "M"}
        Dim Changed() As String = New String(44) {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "O", "U", "O", "Q", "W", "E", "R", "T", "Z", "U", "I", "O", "P", "O", "U", "A", "S", "D", "F", "G", "H", "J", "K", "L", "E", "A", "U", "I", "Y", "X", "C", "V", "B", "N", "M"}
        Dim i As Integer

        Name = Name.ToUpper

        For i = 0 To Name.Length - 1
            ' Each Replace swaps every occurrence of the character at once for a single character
            ' or a space, so the length stays fixed and index i stays valid; the spaces are
            ' removed at the end.
            If Array.IndexOf(Kept, Name.Substring(i, 1)) > -1 Then
                Name = Name.Replace(Kept(Array.IndexOf(Kept, Name.Substring(i, 1))), Changed(Array.IndexOf(Kept, Name.Substring(i, 1))))
            Else
                Name = Name.Replace(Name.Substring(i, 1), " ")
            End If
        Next

        Return Name.Replace(" ", "")

    End Function


    ''' <summary>
    ''' Fills and returns a DataTable: the given one, which Fill appends or merges into, or a new
    ''' one. With a transaction it runs on that transaction's connection, which the caller owns.
    ''' Otherwise it uses a new connection, which Fill opens and closes itself. adapterTimeout -1
    ''' means "use DataAdapterTimeout". After a logged failure the returned table holds only what
    ''' Fill managed to add.
    ''' </summary>
    Public Shared Function ExecuteReader(ByVal CommandText As String, Optional ByVal Connection As SqlConnection = Nothing, Optional ByVal DataTable As DataTable = Nothing, Optional ByVal NoCatch As Boolean = False, Optional ByVal MyTransAction As SqlTransaction = Nothing, Optional ByVal adapterTimeout As Integer = -1, Optional ByVal Parameters As SqlParameter() = Nothing) As DataTable
        Dim dt As DataTable
        Dim SqlC As SqlCommand

        If Not IsNothing(MyTransAction) Then
            SqlC = New SqlCommand(CommandText, MyTransAction.Connection)
            SqlC.Transaction = MyTransAction
        Else
            SqlC = New SqlCommand(CommandText, New SqlConnection(ConnectionString))
        End If
        If Not IsNothing(Parameters) Then SqlC.Parameters.AddRange(Parameters)


        If adapterTimeout = -1 Then

            SqlC.CommandTimeout = DataAdapterTimeout
        Else
            SqlC.CommandTimeout = adapterTimeout

        End If

        Dim SqlDA As New SqlDataAdapter(SqlC)

        Try
            If IsNothing(DataTable) Then
                dt = New DataTable
            Else
                dt = DataTable
            End If
            SqlDA.Fill(dt)


        Catch ex As Exception
            If NoCatch Then Throw
            Log(ex, "Hiba lekérdezés közben!", "Globals.vb", CommandText)
        Finally


        End Try
        Return dt

    End Function


    ''' <summary>
    ''' SHA-1 over the UTF-16LE bytes of the string, giving 20 bytes.
    ''' </summary>
    Public Shared Function GetDolphyHash(ByVal inputstr As String) As Byte()
        Dim objSHA1 As New Security.Cryptography.SHA1CryptoServiceProvider
        GetDolphyHash = objSHA1.ComputeHash(Encoding.Unicode.GetBytes(inputstr))
    End Function

    ''' <summary>
    ''' Formats bytes as "0x" followed by two uppercase hex digits per byte, the form of a T-SQL
    ''' binary literal. Hex drops a leading zero, so single digits are padded: {10, 255} gives
    ''' "0x0AFF". The array has exactly 2 + 2 × Length slots.
    ''' </summary>
    Public Shared Function Hash2Str(ByVal inputhash As Byte()) As String
        Dim outarr(inputhash.Length * 2 + 1) As Char
        outarr(0) = "0"c : outarr(1) = "x"c
        Dim ciklus As Integer = 2
        For Each ch As Byte In inputhash
            Dim hextext As String = Hex(ch)
            If (hextext.Length = 1) Then
                outarr(ciklus) = "0"c
                outarr(ciklus + 1) = hextext(0)
            Else
                outarr(ciklus) = hextext(0)
                outarr(ciklus + 1) = hextext(1)
            End If
            ciklus += 2
        Next
        Hash2Str = New String(outarr)
    End Function


    ''' <summary>
    ''' Looks up a message id in the cache that LoadMessages filled, so the form's messages must be
    ''' loaded first. Blank texts are replaced by fixed fallbacks, and an id that is not cached
    ''' yields the fallback triple. The text returned is whatever m.Hungarian holds, and
    ''' mess_NameHUN feeds the first constructor argument.
    ''' </summary>
    Public Shared Function GetMessage(ByVal Message_UniId As Integer) As String

        Dim MessageRows() As DataRow = MessageTable.Select("mess_UniId = " & Message_UniId.ToString)
        Dim dr As DataRow
        Dim m As Message

        If MessageRows.Length > 0 Then
            dr = MessageRows(0)
            m = New Message(IIf(dr("mess_NameHUN").ToString.Trim.Length > 0, dr("mess_NameHUN"), "Nincs hibaüzenet!"), IIf(dr("mess_NameGER").ToString.Trim.Length > 0, dr("mess_NameGER"), "Keine Fehlermeldung!"), IIf(dr("mess_NameENG").ToString.Trim.Length > 0, dr("mess_NameENG"), "No error message!"))
        Else
            m = New Message("Nincs hibaüzenet!", "Keine Fehlermeldung!", "No error message!")
        End If

        Return m.Hungarian

    End Function

    Public Shared Function Ex2Msg(ByVal ex As Exception) As String

        ' Compares exact type names, so derived types such as ArgumentNullException fall through
        ' to the generic message.
        If ex.GetType.ToString.Equals("System.Data.SqlClient.SqlException") Then
            Return "SQL hiba."
        ElseIf ex.GetType.ToString.Equals("System.InvalidCastException") Then
            Return "Illegális konverzióra történt kísérlet."
        ElseIf ex.GetType.ToString.Equals("System.ArgumentException") Then
            Return "Hibás paraméterezés."
        Else
            Return "Ismeretlen hiba történt."
        End If

    End Function

    ''' <summary>
    ''' Replaces Hungarian accented vowels with plain ones and keeps the case, so "Árvíz" gives
    ''' "Arviz". Each Replace changes every occurrence at once and the length never changes, so the
    ''' index loop stays in range.
    ''' </summary>
    Public Shared Function WithoutAccent(ByVal Str As String) As String
        Dim OldChars(17) As String
        OldChars(0) = "Ö"
        OldChars(1) = "Ü"
        OldChars(2) = "Ó"
        OldChars(3) = "Ő"
        OldChars(4) = "Ú"
        OldChars(5) = "É"
        OldChars(6) = "Á"
        OldChars(7) = "Ű"
        OldChars(8) = "Í"
        OldChars(9) = "ö"
        OldChars(10) = "ü"
        OldChars(11) = "ó"
        OldChars(12) = "ő"
        OldChars(13) = "ú"
        OldChars(14) = "é"
        OldChars(15) = "á"
        OldChars(16) = "ű"
        OldChars(17) = "í"
        Dim NewChars(17) As String
        NewChars(0) = "O"
        NewChars(1) = "U"
        NewChars(2) = "O"
        NewChars(3) = "O"
        NewChars(4) = "U"
        NewChars(5) = "E"
        NewChars(6) = "A"
        NewChars(7) = "U"
        NewChars(8) = "I"
        NewChars(9) = "o"
        NewChars(10) = "u"
        NewChars(11) = "o"
        NewChars(12) = "o"
        NewChars(13) = "u"
        NewChars(14) = "e"
        NewChars(15) = "a"
        NewChars(16) = "u"
        NewChars(17) = "i"
        Dim i As Short
        For i = 0 To Str.Length - 1
            If Array.IndexOf(OldChars, Str.Substring(i, 1)) > -1 Then
                Str = Str.Replace(Str.Substring(i, 1), NewChars(Array.IndexOf(OldChars, Str.Substring(i, 1))))
            End If
        Next
        Return Str
    End Function

    Public Shared Function DateTime2SQL(ByVal dt As Date) As String
        ' Formats month/day/year hour:minute:second.milliseconds, padding only the milliseconds.
        ' Month 3, day 5, 09:07:03.045 gives "3/5/" & year & " 9:7:3.045".
        Return dt.Month.ToString & "/" & dt.Day.ToString & "/" & dt.Year.ToString & " " & _
                dt.Hour.ToString & ":" & dt.Minute.ToString & ":" & dt.Second.ToString & "." & _
                dt.Millisecond.ToString.PadLeft(3, "0"c)
    End Function

#End Region

    ''' <summary>
    ''' Builds a display table of money movements for one record, with every value stored as text.
    ''' FormName picks the query and the sign: cash receipts for an invoice or a supplier (negated),
    ''' or everything for a reservation. For daldelorReservation, invoice and supplier documents are
    ''' appended after the receipts. For "daldelorInsuranceInvoice" or an unlisted name, nothing is
    ''' queried and an empty table with all columns is returned.
    ''' </summary>
    Public Shared Function GetFinanceTableFor(ByVal FormName As String, ByVal ID As Integer, ByVal PriceBaseCurrencyName As String, Optional ByVal connection As SqlConnection = Nothing) As DataTable

        Dim CashRecTable As New DataTable
        Dim InvoicesTable As New DataTable
        Dim SupplierTable As New DataTable
        Dim FinanceTable As New DataTable("Finance")
        FinanceTable.Columns.Add("cashrec_UniId", GetType(Integer))
        FinanceTable.Columns.Add("inv_UniId", GetType(Integer))
        FinanceTable.Columns.Add("supp_UniId", GetType(Integer))
        FinanceTable.Columns.Add("Type", GetType(String))
        FinanceTable.Columns.Add("Number", GetType(String))
        FinanceTable.Columns.Add("Price", GetType(String))
        FinanceTable.Columns.Add("PriceBase", GetType(String))
        FinanceTable.Columns.Add("Date", GetType(String))
        FinanceTable.Columns.Add("cashrec_BankReceiptNumber", GetType(String))

        Dim i As Short
        Dim Sign As Short
        Dim BaseSign As Short
        Dim Row As DataRow

        Select Case FormName

            Case "daldelorInvoice"
                ' Also takes receipts of advance invoices linked to this invoice through
                ' inv_inv_UniId_Advance; storno receipts are excluded and results are sorted by
                ' date.
                ExecuteReader("SELECT tokentype_Name, cashreg_cashregtype_UniId, cashreg_InOut, cashrec_UniId, cashrec_Number, cashrec_Date, cashrec_PriceSum, cashrec_PriceBase, cashrec_Storno, curr_Name, cashrec_BankReceiptNumber FROM  istCashRegister, istCurrency, istInvoice, istCashReceipt LEFT OUTER JOIN istTokenType ON tokentype_UniId=cashrec_tokentype_techId WHERE cashrec_inv_UniId=inv_UniId AND cashrec_storno=0 AND cashrec_cashreg_UniId=cashreg_UniId AND cashrec_curr_UniId=curr_UniId AND (cashrec_inv_UniId=" & ID.ToString & " OR inv_inv_UniId_Advance=" & ID.ToString & ") ORDER BY cashrec_Date", connection, CashRecTable)
                Sign = 1

            Case "daldelorSupplier"
                Sign = -1
                ExecuteReader("SELECT tokentype_Name, cashreg_cashregtype_UniId, cashreg_InOut, cashrec_UniId, cashrec_Number, cashrec_Date, cashrec_PriceSum, cashrec_PriceBase, cashrec_Storno, curr_Name, cashrec_BankReceiptNumber FROM  istCashRegister, istCurrency,istCashReceipt LEFT OUTER JOIN istTokenType ON tokentype_UniId=cashrec_tokentype_techId WHERE cashrec_storno=0 AND cashrec_cashreg_UniId=cashreg_UniId AND cashrec_curr_UniId=curr_UniId AND cashrec_supp_UniId=" & ID.ToString & " ORDER BY cashrec_Date", connection, CashRecTable)

            Case "daldelorInsuranceInvoice"

            Case "daldelorReservation"
                ExecuteReader("SELECT tokentype_Name, cashreg_cashregtype_UniId, cashreg_InOut, cashrec_UniId, cashrec_Number, cashrec_Date, cashrec_PriceSum, cashrec_PriceBase, cashrec_Storno, curr_Name, cashrec_BankReceiptNumber FROM istCashRegister, istCurrency,istCashReceipt LEFT OUTER JOIN istTokenType ON tokentype_UniId=cashrec_tokentype_techId WHERE cashrec_storno=0 AND cashrec_cashreg_UniId=cashreg_UniId AND cashrec_curr_UniId=curr_UniId AND cashrec_res_TechId=" & ID.ToString & " ORDER BY cashrec_Date", connection, CashRecTable)
                ExecuteReader("SELECT inv_UniId, invtype_Name, inv_Number, inv_Price, inv_MakeOutDate, curr_Name  FROM istInvoice, istInvoiceType, istCurrency WHERE inv_invtype_UniId=invtype_UniId AND curr_UniId=inv_curr_UniId AND inv_res_TechId=" & ID.ToString & " ORDER BY inv_MakeOutDate", connection, InvoicesTable)
                ' Both supplier queries fill the same table, which has no key, so the second
                ' query's rows follow the first's. A supplier found both directly and through its
                ' detail lines therefore appears twice.
                ExecuteReader("SELECT supp_UniId, supptype_Name, supp_Number, supp_Price, supp_MakeOutDate, curr_Name  FROM istSupplier, istSupplierType, istCurrency WHERE supp_supptype_UniId=supptype_UniId AND curr_UniId=supp_curr_UniId AND supp_res_TechId=" & ID.ToString & " ORDER BY supp_MakeOutDate", , SupplierTable)
                ExecuteReader("SELECT supp_UniId, supptype_Name, supp_Number, suppdet_NetPrice+suppdet_VATPrice AS supp_Price, supp_MakeOutDate, curr_Name FROM istSupplier, istSupplierType, istCurrency, istSupplierDetail WHERE supp_supptype_UniId=supptype_UniId AND curr_UniId=supp_curr_UniId AND CAST(suppdet_reservationnumber as bigint) IN (SELECT CAST(res_Number AS bigint) from istReservation WHERE res_TechId=" & ID.ToString & ") AND suppdet_supp_UniId=supp_uniid ORDER BY supp_MakeOutDate", , SupplierTable)
                Sign = 1

            Case "Reservation"
                ' Only receipts tied to no invoice, supplier or insurance invoice are listed here.
                ExecuteReader("SELECT tokentype_Name, cashreg_cashregtype_UniId, cashreg_InOut, cashrec_UniId, cashrec_Number, cashrec_Date, cashrec_PriceSum, cashrec_PriceBase, cashrec_Storno, curr_Name, cashrec_BankReceiptNumber FROM  istCashRegister, istCurrency,istCashReceipt LEFT OUTER JOIN istTokenType ON tokentype_UniId=cashrec_tokentype_techId WHERE cashrec_inv_UniId=0 AND cashrec_supp_UniId=0 AND cashrec_insinv_UniId=0 AND cashrec_storno=0 AND cashrec_cashreg_UniId=cashreg_UniId AND cashrec_curr_UniId=curr_UniId AND cashrec_res_TechId=" & ID.ToString & " ORDER BY cashrec_Date", connection, CashRecTable)
                Sign = 1

        End Select

        If CashRecTable.Rows.Count > 0 Then
            For i = 0 To CashRecTable.Rows.Count - 1

                ' Restores the form's sign for each row, because an outgoing cash receipt flips it
                ' only for its own row.
                BaseSign = Sign

                Row = FinanceTable.NewRow
                ' Rows from register type 10 get 0 here, the same value that invoice and supplier
                ' rows carry.
                If CashRecTable.Rows(i).Item("cashreg_cashregtype_UniId") <> 10 Then
                    Row.Item("cashrec_UniId") = CashRecTable.Rows(i).Item("cashrec_UniId")
                Else
                    Row.Item("cashrec_UniId") = 0
                End If

                Row.Item("inv_UniId") = 0
                Row.Item("supp_UniId") = 0
                ' Register types not listed leave Type as DBNull.
                Select Case CashRecTable.Rows(i).Item("cashreg_cashregtype_UniId")
                    Case 1   'Pénztárbizonylat
                        If CashRecTable.Rows(i).Item("cashreg_InOut") Then
                            Row.Item("Type") = "Bevételi pénztárbizonylat"
                            BaseSign = Sign

                        Else
                            Row.Item("Type") = "Kiadási pénztárbizonylat"
                            ' An outgoing cash receipt shows the opposite sign: an amount of 5000
                            ' with Sign 1 appears as "-5000".
                            BaseSign = Sign * -1
                        End If

                    Case 2   'Átutalás
                        Row.Item("Type") = "Átutalás"
                    Case 3   'Utazási csekk
                        Row.Item("Type") = CashRecTable.Rows(i).Item("tokentype_Name")
                    Case 4   'Hitelkártya
                        Row.Item("Type") = "Hitelkártya"

                    Case 5   'Hitelkártya QUALARA
                        Row.Item("Type") = "Hitelkártya QUALARA"

                    Case 9   'Hitelkártya fapad
                        Row.Item("Type") = "Hitelkártya fapad"
                    Case 10  'Kézipénztár
                        Row.Item("Type") = "Kézi pénztár"
                End Select

                ' Appends the last two digits of the receipt year: receipt "123" in a year ending
                ' 07 shows "123/07".
                Row.Item("Number") = CashRecTable.Rows(i).Item("cashrec_Number") + "/" + CType(CashRecTable.Rows(i).Item("cashrec_Date"), Date).Year.ToString.Remove(0, 2)
                Row.Item("Date") = CType(CashRecTable.Rows(i).Item("cashrec_Date"), Date).ToShortDateString
                Row.Item("Price") = ((BaseSign) * CashRecTable.Rows(i).Item("cashrec_PriceSum")).ToString + " " + CashRecTable.Rows(i).Item("curr_Name")
                ' The base amount gets the same sign and is labelled with the caller's
                ' base-currency name instead of the receipt currency.
                Row.Item("PriceBase") = ((BaseSign) * CashRecTable.Rows(i).Item("cashrec_PriceBase")).ToString & " " & PriceBaseCurrencyName
                Row.Item("cashrec_BankReceiptNumber") = CashRecTable.Rows(i).Item("cashrec_BankReceiptNumber")
                FinanceTable.Rows.Add(Row)
            Next
        End If


        If FormName = "daldelorReservation" Then

            ''''''''Az invoices hozzáadása
            If InvoicesTable.Rows.Count > 0 Then
                For i = 0 To InvoicesTable.Rows.Count - 1
                    Row = FinanceTable.NewRow
                    Row.Item("cashrec_UniId") = 0
                    Row.Item("supp_UniId") = 0
                    Row.Item("inv_UniId") = InvoicesTable.Rows(i).Item("inv_UniId")
                    Row.Item("Type") = InvoicesTable.Rows(i).Item("invtype_Name")
                    Row.Item("Number") = InvoicesTable.Rows(i).Item("inv_Number") + "/" + CType(InvoicesTable.Rows(i).Item("inv_MakeOutDate"), Date).Year.ToString.Remove(0, 2)
                    Row.Item("Date") = CType(InvoicesTable.Rows(i).Item("inv_MakeOutDate"), Date).ToShortDateString
                    Row.Item("Price") = InvoicesTable.Rows(i).Item("inv_Price").ToString + " " + InvoicesTable.Rows(i).Item("curr_Name")
                    ' Invoice rows have no base amount of their own, so PriceBase repeats the
                    ' invoice price and currency without any sign.
                    Row.Item("PriceBase") = InvoicesTable.Rows(i).Item("inv_Price").ToString + " " + InvoicesTable.Rows(i).Item("curr_Name")
                    Row.Item("cashrec_BankReceiptNumber") = ""
                    FinanceTable.Rows.Add(Row)
                Next
            End If
            '''''''A számlák hozzáadása vége

            ''''''A Supplier Agg. hozzáadása
            If SupplierTable.Rows.Count > 0 Then
                For i = 0 To SupplierTable.Rows.Count - 1
                    Row = FinanceTable.NewRow
                    Row.Item("cashrec_UniId") = 0
                    Row.Item("inv_UniId") = 0
                    Row.Item("supp_UniId") = SupplierTable.Rows(i).Item("supp_UniId")
                    Row.Item("Type") = SupplierTable.Rows(i).Item("supptype_Name")
                    ' Unlike receipts and invoices, supplier numbers get no year suffix.
                    Row.Item("Number") = SupplierTable.Rows(i).Item("supp_Number")
                    Row.Item("Date") = CType(SupplierTable.Rows(i).Item("supp_MakeOutDate"), Date).ToShortDateString
                    Row.Item("Price") = SupplierTable.Rows(i).Item("supp_Price").ToString + " " + SupplierTable.Rows(i).Item("curr_Name")
                    Row.Item("PriceBase") = SupplierTable.Rows(i).Item("supp_Price").ToString + " " + SupplierTable.Rows(i).Item("curr_Name")
                    Row.Item("cashrec_BankReceiptNumber") = ""
                    FinanceTable.Rows.Add(Row)
                Next
            End If

            ''''''A Supplier Agg. hozzáadása vége

        End If

        Return FinanceTable

    End Function

    ''' <summary>
    ''' DBNull gives 0, and anything else goes through CDec, which parses strings in the current
    ''' culture and throws on text that is not a number.
    ''' </summary>
    Public Shared Function DBNull2Zero(ByVal Value As Object) As Decimal
        If Value Is DBNull.Value Then
            Return 0
        Else
            Return CDec(Value)
        End If
    End Function

    ''' <summary>
    ''' Returns one SQL value literal followed by a comma, for building a VALUES list. Cases are
    ''' tried in order: NULL, quoted string with doubled quotes, DateTime via DateTime2SQL, Boolean
    ''' as 1 or 0, and Decimal with its comma turned into a dot. Byte arrays become 0x hex, detected
    ''' by their ToString type name. Anything else uses invariant formatting, so the double 12.5
    ''' gives "12.5,".
    ''' </summary>
    Public Shared Function DCtoSQLcol(ByVal dr As DataRow, ByVal dc As DataColumn) As String

        Select Case True
            Case IsDBNull(dr(dc.ColumnName))
                Return "NULL,"
            Case Type.GetTypeCode(dc.DataType) = TypeCode.String
                Return "'" & dr(dc.ColumnName).ToString.Replace("'", "''") & "',"
            Case Type.GetTypeCode(dc.DataType) = TypeCode.DateTime
                Return "'" & DateTime2SQL(dr(dc.ColumnName)) & "',"
            Case Type.GetTypeCode(dc.DataType) = TypeCode.Boolean
                Return IIf(CBool(dr(dc.ColumnName)), "1,", "0,")
            Case Type.GetTypeCode(dc.DataType) = TypeCode.Decimal
                Return dr(dc.ColumnName).ToString.Replace(",", ".") & ","
            Case dr(dc.ColumnName).ToString.Equals("System.Byte[]")
                Return Hash2Str(CType(dr(dc.ColumnName), Byte())) & ","
            Case Else
                Return Convert.ToString(dr(dc.ColumnName), Globalization.CultureInfo.InvariantCulture) & ","
        End Select

    End Function

    ''' <summary>
    ''' Passes when the rule id was loaded by LoadPermissions or the logged-in user is 1; an empty
    ''' permission table therefore denies everything to other users.
    ''' </summary>
    Public Shared Function GetAccess(ByVal RuleID As Integer, Optional ByVal Connection As SqlConnection = Nothing) As Boolean
        Dim Rows() As DataRow = PermissionTable.Select("rule_UniId = " & RuleID.ToString)

        If Rows.Length > 0 Or UserTechIdLogged = 1 Then
            Return True
        Else
            Return False
        End If

    End Function

    Public Shared Function UserIsInGroup(ByVal UserTechId As Integer, ByVal GroupID As Integer) As Boolean
        Try
            ' ExecuteScalar returns Nothing both when there is no membership row and after a
            ' logged query failure, so either case gives False.
            Return Not IsNothing(ExecuteScalar("SELECT usergroup_group_UniId FROM istUserGroup WHERE usergroup_user_TechId=" & UserTechId.ToString & " AND usergroup_group_UniId=" & GroupID.ToString))
        Catch
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Clears the table first so permissions never mix between users. User 1 gets every rule, and a
    ''' positive id gets the distinct union of the rules of all its groups. Zero or a negative id
    ''' leaves the table empty.
    ''' </summary>
    Public Shared Sub LoadPermissions(ByVal UserTechId As Integer)
        PermissionTable.Rows.Clear()
        If UserTechId = 1 Then
            ExecuteReader("SELECT rule_UniId FROM istRule", , PermissionTable)
        Else
            If UserTechId > 0 Then
                ' The alias rule_UniId makes Fill map the result column onto the typed table's
                ' rule_UniId column.
                ExecuteReader("SELECT DISTINCT grouprule_rule_UniId AS rule_UniId FROM istusergroup, istgroup, istgrouprule where usergroup_group_uniid=group_uniid and grouprule_group_uniid=group_uniid and usergroup_user_techid=" & UserTechId.ToString, , PermissionTable)
            End If
        End If
    End Sub

    Public Shared Function Date2SqlStr(ByVal [Date] As Object) As String
        ' DBNull, Nothing and the default Date (New Date(0)) all give the unquoted word null;
        ' other values give a quoted 'M/D/YYYY' with no time part.
        If IsDBNull([Date]) OrElse CDate([Date]) = New Date(0) Then Return "null"
        Dim d As Date = CType([Date], Date)
        Return "'" & d.Month.ToString & "/" & d.Day.ToString & "/" & d.Year.ToString & "'"
    End Function

    Public Shared Function CheckConcurrencyForUniId(ByVal TableName As String, ByVal TSField As String, ByVal TSValue As Byte(), ByVal KeyField As String, ByVal KeyValue As Integer) As Boolean

        ' Counts rows with this key whose rowversion differs from the one read earlier, sent as a
        ' 0x literal by Hash2Str. True means the row changed since it was read, while a deleted
        ' row counts 0. After a logged query failure, Nothing converts to 0 and the result is
        ' False.
        Return CType(ExecuteScalar("SELECT ISNULL(COUNT(*),0) FROM " & TableName & " WHERE " & TSField & "<>" & Hash2Str(TSValue) & " AND " & KeyField & "=" & KeyValue.ToString), Integer) > 0

    End Function

    Public Shared Function CheckConcurrencyForTechId(ByVal TableName As String, ByVal TechIdField As String, ByVal TechIdValue As Integer, ByVal UniIdField As String, ByVal UniIdValue As Integer) As Boolean

        ' True when a row with the same TechId has a higher UniId than the one held; a failed
        ' query yields False.
        Return CInt(ExecuteScalar("SELECT ISNULL(COUNT(*),0) FROM " & TableName & " WHERE " & TechIdField & "=" & TechIdValue.ToString & " AND " & UniIdField & ">" & UniIdValue.ToString)) > 0

    End Function

    ''' <summary>
    ''' Splits a line whose fields are all wrapped in double quotes and separated by commas. The
    ''' quote-comma-quote separators become single quotes, the outer quotes are dropped, and the
    ''' line is split on quotes. "a","b" gives {a, b}, and "","x" keeps its empty first field.
    ''' </summary>
    Public Shared Function ParseRefDataLine(ByVal line As String) As String()
        Dim retval() As String

        line = line.Replace("""" + "," + """", """")
        If line.StartsWith("""") Then
            line = line.Remove(0, 1)
        End If
        If line.EndsWith("""") Then
            line = line.Remove(line.Length - 1, 1)
        End If

        retval = CType(line.Split(""""), String())

        Return retval
    End Function

    ''' <summary>
    ''' Packs one bit per module, from Reservation = 1 up to Complaint = 4096, then XORs the result
    ''' with a center code of (id × 10000) Mod 8192. For id 3 the center code is 30000 - 24576 =
    ''' 5424, so Reservation plus Finance (3) encodes to 5427. An id above 214748 makes the
    ''' multiplication overflow Integer.
    ''' </summary>
    Public Shared Function EncodeModulesCode(ByVal mods As ProgramModulesStruct, ByVal center_mitenia_UniId As Integer) As Integer
        Dim Retval As Integer
        Dim CenterCode As Integer = (center_mitenia_UniId * 10000) Mod (2 * 2 * 2 * 2 * 2 * 2 * 2 * 2 * 2 * 2 * 2 * 2 * 2)
        Retval = 0

        If mods.Complaint = True Then Retval += (2 * 2 * 2 * 2 * 2 * 2 * 2 * 2 * 2 * 2 * 2 * 2)
        If mods.HR = True Then Retval += (2 * 2 * 2 * 2 * 2 * 2 * 2 * 2 * 2 * 2 * 2)
        If mods.Stock = True Then Retval += (2 * 2 * 2 * 2 * 2 * 2 * 2 * 2 * 2 * 2)
        If mods.B2C = True Then Retval += (2 * 2 * 2 * 2 * 2 * 2 * 2 * 2 * 2)
        If mods.B2B = True Then Retval += (2 * 2 * 2 * 2 * 2 * 2 * 2 * 2)
        If mods.LeadersInfo = True Then Retval += (2 * 2 * 2 * 2 * 2 * 2 * 2)
        If mods.Insurance = True Then Retval += (2 * 2 * 2 * 2 * 2 * 2)
        If mods.BookKeeping = True Then Retval += (2 * 2 * 2 * 2 * 2)
        If mods.FlightTickets = True Then Retval += (2 * 2 * 2 * 2)
        If mods.Travelin = True Then Retval += (2 * 2 * 2)
        If mods.Travelmaking = True Then Retval += (2 * 2)
        If mods.Finance = True Then Retval += (2)
        If mods.Reservation = True Then Retval += (1)

        Return (Retval Xor CenterCode)
    End Function

    ''' <summary>
    ''' Undoes the XOR with the same center code and reads the 13 bits back. A code of 0 skips
    ''' decoding, and the structure's fields keep their default False.
    ''' </summary>
    Public Shared Function DecodeModulesCode(ByVal code As Integer, ByVal center_MiteNia_UniId As Integer) As ProgramModulesStruct
        Dim Retval As ProgramModulesStruct
        Dim centercode As Integer = (center_MiteNia_UniId * 10000) Mod (2 * 2 * 2 * 2 * 2 * 2 * 2 * 2 * 2 * 2 * 2 * 2 * 2)
        Dim _code As Integer = code Xor centercode

        If code <> 0 Then
            Retval.Reservation = ((_code And 1) <> 0)
            Retval.Finance = ((_code And 2) <> 0)
            Retval.Travelmaking = ((_code And 4) <> 0)
            Retval.Travelin = ((_code And 8) <> 0)
            Retval.FlightTickets = ((_code And 16) <> 0)
            Retval.BookKeeping = ((_code And 32) <> 0)
            Retval.Insurance = ((_code And 64) <> 0)
            Retval.LeadersInfo = ((_code And 128) <> 0)
            Retval.B2B = ((_code And 256) <> 0)
            Retval.B2C = ((_code And 512) <> 0)
            Retval.Stock = ((_code And 1024) <> 0)
            Retval.HR = ((_code And 2048) <> 0)
            Retval.Complaint = ((_code And 4096) <> 0)
        End If

        Return Retval
    End Function

    Public Shared Function GetIPAddress() As String
        ' Takes whichever address the resolver lists first for this host, and throws if the list
        ' is empty.
        Dim IPs As Net.IPHostEntry = Net.Dns.GetHostByName(Net.Dns.GetHostName())
        Return IPs.AddressList(0).ToString
    End Function

    ''' <summary>
    ''' Configures a MiteniaService proxy from a center row: the URL comes from center_NUraIP, and a
    ''' new cookie container and a 300000 ms timeout are set. An explicit WebProxy is used only when
    ''' a host is set and the port is positive, with credentials added only if a login name is
    ''' given. Otherwise the system default proxy is used.
    ''' </summary>
    Public Shared Function SetUpMiteniaService(ByVal CenterRow As DataRow) As hu.caltavik.mitenia.MiteniaService

        Dim MiteniaService As New hu.caltavik.mitenia.MiteniaService()
        Dim proxy As System.Net.WebProxy
        Dim ProxyHost As String
        Dim ProxyPort As Integer
        Dim ProxyLogin As String
        Dim ProxyPassword As String
        Dim NetCredential As System.Net.NetworkCredential
        Dim cookieJar As New System.Net.CookieContainer

        MiteniaService.Url = CenterRow.Item("center_NUraIP")

        ' proxy init start
        If CenterRow.Item("center_ProxyHost").Length > 0 And CenterRow.Item("center_ProxyPort") > 0 Then
            ProxyHost = CenterRow.Item("center_ProxyHost")
            ProxyPort = CenterRow.Item("center_ProxyPort")
            ProxyLogin = CenterRow.Item("center_ProxyLogin")
            ProxyPassword = CenterRow.Item("center_ProxyPassword")
            proxy = New System.Net.WebProxy(ProxyHost, ProxyPort)
            If ProxyLogin.Length > 0 Then
                NetCredential = New System.Net.NetworkCredential(ProxyLogin, ProxyPassword)
                proxy.Credentials = NetCredential
            End If
            MiteniaService.Proxy = proxy
        Else
            MiteniaService.Proxy = System.Net.WebProxy.GetDefaultProxy
        End If ' ProxyHost.Length > 0

        'tesztelem hogy tudok-e netre menni
        If MiteniaService.Proxy.GetProxy(New Uri(MiteniaService.Url)).ToString <> MiteniaService.Url Then

            Dim log As String = "Using "

            If Not IsNothing(MiteniaService.Proxy.Credentials) Then

                log &= "auth"
            End If

        End If

        MiteniaService.CookieContainer = cookieJar
        MiteniaService.Timeout = 300000 '=5 minutes

        Return MiteniaService
    End Function

    ''' <summary>
    ''' Follows at most one VAT change: if the rate's TechId has a change row and the fulfilment
    ''' date is on or after its vatchange_Date, it returns the highest UniId of the target TechId.
    ''' In all other cases it returns the input id. The first row returned is used, since the query
    ''' has no ORDER BY.
    ''' </summary>
    Public Shared Function GetVATUniId(ByVal vat_UniId As Integer, ByVal FulFilmentDate As Date) As Integer
        Dim dt As New DataTable
        ExecuteReader("SELECT * FROM istVATChange, istVAT WHERE vatchange_vat_TechId_From=vat_TechId AND vat_UniId=" & vat_UniId.ToString, , dt)
        If dt.Rows.Count = 0 Then Return vat_UniId
        If FulFilmentDate >= dt.Rows(0).Item("vatchange_Date") Then
            Return ExecuteScalar("SELECT TOP 1 vat_UniId FROM istVAT WHERE vat_TechId=" & dt.Rows(0).Item("vatchange_vat_TechId_To").ToString & " ORDER BY vat_UniId DESC")
        Else
            Return vat_UniId
        End If
    End Function

#Region "xtmp"
    Public Shared Function str2dbl(ByVal s As String) As Double
        Try
            ' Parses with en-US rules, so "1,234.5" gives 1234.5; any failure, including Nothing,
            ' gives 0.0.
            Return Double.Parse(s, Globalization.CultureInfo.CreateSpecificCulture("en-US"))

        Catch ex As Exception
            Return 0.0
        End Try
    End Function
    Public Shared Function str2int32(ByVal s As String) As Int32
        Try
            ' Uses the current culture and accepts only whole numbers, so "12.0" or "" gives 0.
            Return Int32.Parse(s)
        Catch ex As Exception
            Return 0
        End Try
    End Function
#End Region

    ''' <summary>
    ''' Builds a DataTable filter expression that ORs together the register types: types 1 and 4
    ''' give "paymode_UniId=1 OR paymode_UniId=4". An empty table gives "1=0", which matches no
    ''' rows.
    ''' </summary>
    Public Shared Function GetPaymodeFilter(ByVal _CashRegisterTable As DataTable) As String
        Dim retstr As String = ""
        Dim actDr As DataRow
        For Each actDr In _CashRegisterTable.Rows
            retstr &= "paymode_UniId=" & actDr("cashreg_cashregtype_UniId").ToString & " OR "
        Next
        ' Cuts the last " OR ", which is exactly four characters.
        If retstr.Length >= 4 Then retstr = retstr.Substring(0, retstr.Length - 4) Else retstr = "1=0"
        Return retstr
    End Function

    Public Shared Function GetAvailableInsuranceCompanies() As DataTable
        ' Lists active companies with at least one active card range covering the server's current
        ' time, where a NULL bound counts as open. DISTINCT collapses companies that have several
        ' such ranges.
        Dim sql As String = _
            "select distinct insco_TechId, insco_Name, insco_CompanyName from istInsuranceCompany, istInsuranceCardRange" & _
            " where insco_SysActive=1 and inscardrange_SysActive=1 and insco_TechId=inscardrange_insco_TechId" & _
            " and ((inscardrange_DateFrom<=GETDATE() or inscardrange_DateFrom is null) and " & _
            "(GETDATE()<=inscardrange_DateTo or inscardrange_DateTo IS NULL))"
        Return ExecuteReader(sql)
    End Function

    ' DEPRECATED!!!
    Public Shared Function GetObjectErrorCounter(ByVal obj As Object, ByVal errorprov As ErrorProvider, ByVal blink As Boolean, ByVal OnlyVisible As Boolean, ByVal OnlyEnabled As Boolean) As Integer
        Dim retval As Integer = 0
        ' A copy: under Mono, asking the provider about a control adds its error icon window beside it.
        For Each c As Object In New ArrayList(CType(obj.Controls, ICollection))
            ' A control filtered out by visibility or enablement is skipped together with all its
            ' children.
            If ((Not OnlyVisible) Or c.visible) And ((Not OnlyEnabled) Or (c.enabled)) Then
                retval += GetObjectErrorCounter(c, errorprov, blink, OnlyVisible, OnlyEnabled)
                ' Mono: a tab page carries no error (its icon window can't join the TabControl).
                If Not TypeOf c Is TabPage AndAlso errorprov.GetError(c).Length > 0 Then
                    ' Clearing and then restoring the same text makes the provider treat it as a
                    ' new error, so the icon is shown again and can blink anew.
                    If blink Then
                        Dim tmp As String = errorprov.GetError(c)
                        errorprov.SetError(c, "")
                        errorprov.SetError(c, tmp)
                    End If
                    retval += 1
                End If
            End If
        Next
        Return retval
    End Function

    Public Shared Function ClearErrorsRecursive(ByVal obj As Object, ByVal errorprov As ErrorProvider, Optional ByVal OnlyVisible As Boolean = False, Optional ByVal OnlyEnabled As Boolean = False) As Integer
        Dim retval As Integer = 0
        ' A copy: under Mono, asking the provider about a control adds its error icon window beside it.
        For Each c As Object In New ArrayList(CType(obj.Controls, ICollection))
            ' Same traversal as GetObjectErrorCounter; the return value counts only the errors
            ' actually cleared.
            If ((Not OnlyVisible) Or c.visible) And ((Not OnlyEnabled) Or (c.enabled)) Then
                retval += ClearErrorsRecursive(c, errorprov, OnlyVisible, OnlyEnabled)
                ' Mono: a tab page carries no error (its icon window can't join the TabControl).
                If Not TypeOf c Is TabPage AndAlso errorprov.GetError(c).Length > 0 Then
                    errorprov.SetError(c, "")
                    retval += 1
                End If
            End If
        Next
        Return retval
    End Function

    Public Shared Function SqlGetdate() As Date
        ' Reads the database server's clock, not the local one; after a logged failure, Nothing
        ' converts to the default Date.
        Return ExecuteScalar("SELECT GETDATE()")
    End Function

    ' EXAMPLES ~~2002.02.~ --> LIKE '2002.02.%'
    ' ~~% odds. --> LIKE 'odds.%'
    ' ~~=***=~~ odds. --> = '***' OR LIKE '***' AND MAKE THE SQL CMD(s) EQUAL WITH ***!!!!!!!
    ' ~~#***~~ odds. -->  <> '***'

    Public Shared Function MakeQueryStringLikeSQL(ByVal input As String) As String
        ' Rewrites "~" followed by a quoted value into a LIKE clause. State 1 means "just after
        ' ~", state 2 means "inside the quotes", and state 0 means plain copying. "name~'abc'"
        ' gives "name LIKE '%abc%'". If any % or _ appears anywhere after the ~, even past the
        ' closing quote, no wildcards are added: "name~'ab%'" gives "name LIKE 'ab%'".
        Dim retval As String = ""
        Dim state As Byte = 0                   ' 0: '#..., 1: %...%, 
        Dim i As Integer = 0
        Dim isEqual As Boolean = False
        While (i < input.Length)
            If input.Substring(i).StartsWith("~") Then
                ' Looks at the whole remaining input, not just the quoted value.
                isEqual = (input.Substring(i).IndexOf("%") >= 0 Or input.Substring(i).IndexOf("_") >= 0)
                retval += " LIKE "
                i += 1
                state = 1
            ElseIf (input.Substring(i).StartsWith("'")) And (state > 0) Then
                If (state = 1) Then
                    If isEqual Then
                        retval += "'"
                    Else
                        retval += "'%"
                    End If
                ElseIf (state = 2) Then
                    If isEqual Then
                        retval += "'"
                    Else
                        retval += "%'"
                    End If
                End If
                i += 1
                ' After state 2 this wraps back to 0, so a following "~" starts a new clause.
                state = (state + 1) Mod 3
            Else
                retval += (input.Chars(i))
                i += 1
                If (state = 1) Then
                    ' Any character other than a quote right after "~" cancels wildcarding. "name
                    ' ~ 'abc'" copies the quotes unchanged, giving an exact LIKE match.
                    state = 0
                End If
            End If
        End While
        Return retval
    End Function

    Public Shared Function ClearInputBoxText(ByVal input As String) As String
        ' Strips the comparison and search-syntax characters and doubles single quotes, so "<=100"
        ' gives "100" and "it's" gives "it''s".
        input = input.Replace("<=", "")
        input = input.Replace(">=", "")
        input = input.Replace("~", "")
        input = input.Replace("#", "")
        input = input.Replace("=", "")
        input = input.Replace("<", "")
        input = input.Replace(">", "")
        input = input.Replace("'", "''")
        Return input
    End Function

    Public Shared Function RoundPrice(ByVal price As Decimal, ByVal curr_UniId As Integer, ByVal _doubleOnHUF As Boolean) As Decimal
        ' Currency id 1 rounds to whole units, or to one decimal when _doubleOnHUF is set; other
        ' currencies round to two decimals. Math.Round on Decimal rounds halves to even, so 2.5
        ' gives 2 and 3.5 gives 4.
        If curr_UniId = 1 Then
            If _doubleOnHUF Then
                Return Math.Round(price, 1)
            Else
                Return Math.Round(price)
            End If
        Else
            Return Math.Round(price, 2)
        End If
    End Function

    Public Shared Function String2Decimal(ByVal str As String) As Decimal
        Try
            ' Turns the other separator into the culture's currency decimal separator, so "1.5"
            ' and "1,5" both parse either way. A text that uses both, such as "1.234,5", ends up
            ' with two decimal separators and gives 0.
            If Globalization.NumberFormatInfo.CurrentInfo.CurrencyDecimalSeparator = ","c Then
                Return Decimal.Parse(str.Replace("."c, ","c))
            ElseIf Globalization.NumberFormatInfo.CurrentInfo.CurrencyDecimalSeparator = "."c Then
                Return Decimal.Parse(str.Replace(","c, "."c))
            Else
                Return Decimal.Parse(str)
            End If
        Catch ex As Exception
            Return 0
        End Try
    End Function

    Public Shared Function String2Integer(ByVal str As String) As Integer
        Try
            ' Current-culture integer parse; any failure, including Nothing or a decimal point,
            ' returns 0.
            Return Integer.Parse(str)
        Catch ex As Exception
            Return 0
        End Try
    End Function

    Public Shared Function CheckPhoneNumberFormat(ByVal number As String) As Boolean
        ' Builds a new Regex from the pattern on each call, so the matching rules live in the
        ' constant alone.
        Dim pattern As Regex = New Regex(PHONE_NUMBER_REGEX)
        Return pattern.Match(number).Success
    End Function

    Public Shared Function CheckInternetEmailFormat(ByVal email As String) As Boolean
        ' Because the pattern has no IgnoreCase, callers must lowercase an address first if mixed
        ' case is to be accepted.
        Dim pattern As Regex = New Regex(INTERNET_EMAIL_REGEX)
        Return pattern.Match(email).Success
    End Function

End Class
