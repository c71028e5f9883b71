' A weekly timetable form that keeps either assignment rows (timetab_PrePost 0) or attendance rows
' (timetab_PrePost 1), chosen once in the constructor and read by every handler. Base-form events
' drive the work: initialisation builds the row filter and data source, adding a record fills a
' Monday-based week with default times, and editing the date snaps it to Monday and shifts the
' fourteen start and end times. Form-state changes and the two EnableDays methods decide which day
' slots may be edited, from the record's week, today's date and the user's rights. Saving checks
' for a duplicate week, a past assignment week and the twelve-hour daily limit, and printing loads
' every week that touches a chosen month into a report.
Imports CaltaVik

Public Class daldelorTimeTable

    ''' <summary>
    ''' The type cannot change afterwards, so one form instance shows and edits only one kind of
    ''' timetable row.
    ''' </summary>
    Public Sub New(ByVal TimeTableType As CaltaVik.Enums.TimeTableType)
        MyBase.New()

        _TimeTableType = TimeTableType
        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    'Csak jelenlét vagy csak beosztás lehet, ezért megadható a konstruktorban
    Dim _TimeTableType As CaltaVik.Enums.TimeTableType

    Private Sub daldelorTimeTable__InitializeDataForm() Handles MyBase._InitializeDataForm
        Select Case _TimeTableType
            Case Enums.TimeTableType.Beosztas
                ' The three rights-driven buttons all depend on the single modify/insert right of
                ' the chosen type; the remaining flags are fixed.
                Me.SetNaviButtons(True, _
                                  CaltaVik.Globals.GetAccess(CaltaVik.Enums.Accesses.Beosztás_tábla_Modify_Insert), _
                                  CaltaVik.Globals.GetAccess(CaltaVik.Enums.Accesses.Beosztás_tábla_Modify_Insert), _
                                  CaltaVik.Globals.GetAccess(CaltaVik.Enums.Accesses.Beosztás_tábla_Modify_Insert), _
                                  False, True, True)
                Me.Text = "Beosztás"
                ' The parameter holds a SQL condition fragment, not a plain value; 0 here matches
                ' the 0 written to new assignment rows in the AddNew handler.
                CType(TimeTableDA.SelectCommand.Parameters("@Filter"), SqlClient.SqlParameter).Value = "timetab_PrePost=0"
            Case Enums.TimeTableType.Jelenlet
                Me.SetNaviButtons(True, _
                                  CaltaVik.Globals.GetAccess(CaltaVik.Enums.Accesses.Jelenlét_tábla_Modify_Insert), _
                                  CaltaVik.Globals.GetAccess(CaltaVik.Enums.Accesses.Jelenlét_tábla_Modify_Insert), _
                                  CaltaVik.Globals.GetAccess(CaltaVik.Enums.Accesses.Jelenlét_tábla_Modify_Insert), _
                                  False, True, True)
                Me.Text = "Jelenlét"
                CType(TimeTableDA.SelectCommand.Parameters("@Filter"), SqlClient.SqlParameter).Value = "timetab_PrePost=1"
        End Select

        Dim strSEL As String
        '==========================================
        strSEL = "SELECT workstatus_UniId, workstatus_Name FROM istWorkStatus WHERE workstatus_SysActive=1 ORDER BY workstatus_Name"
        ' Loads active work statuses, sorted by name, into the dataset's istWorkStatus table.
        Me.AddAssistantView(strSEL, Me.TimeTableDS.istWorkStatus)
        '==========================================
        strSEL = "SELECT user_TechId, user_Name FROM istUser WHERE user_SysActive=1 ORDER BY user_Name"
        ' Loads active users, sorted by name, into istUser, which holds the ids and names used for
        ' user-related fields.
        Me.AddAssistantView(strSEL, Me.TimeTableDS.istUser)
        '===================================
        'Ha van benne TechId akkor nem üres és csak a saját adatait kell megjelenítsük
        If Me.MdiParent.OfficeTechId_View <> 0 Then
            'ha nincs jogosultsága a többiekét látni
            If CaltaVik.Globals.GetAccess(CaltaVik.Enums.Accesses.Jelenlét_Beosztás_Modify_other_Users) = False Then
                ' Appends a user condition to the existing fragment, so an assignment form for a
                ' user whose TechId is 42 ends up with "timetab_PrePost=0 AND
                ' timetab_user_TechId=42". Users with the right to edit others keep the
                ' unrestricted filter.
                CType(TimeTableDA.SelectCommand.Parameters("@Filter"), SqlClient.SqlParameter).Value += " AND timetab_user_TechId=" & Me.MdiParent.User_View.TechId.ToString
            End If
        End If
        ' Rows come back ordered by week date, then by user id, under the filter assembled above.
        Me.SetParentDataSource(TimeTableDA, "timetab_Date, timetab_user_TechId", CType(TimeTableDA.SelectCommand.Parameters("@Filter"), SqlClient.SqlParameter).Value)
        Me.SetPageing(2)

    End Sub

    ''' <summary>
    ''' Fills a new row with defaults in a set order: registration time from the database server,
    ''' owner and office, then the week's Monday, the enabled day slots, the fourteen times, and
    ''' finally the type flag. The date must be final before SetDateForDays runs, because that
    ''' method builds every time field from it.
    ''' </summary>
    Private Sub daldelorTimeTable__AddNew() Handles MyBase._AddNew
        ' The timestamp comes from the database server clock via GETDATE(), not from this machine.
        ParentTableCM.Current("timetab_RegDate") = CDate(CaltaVik.Globals.ExecuteScalar("SELECT GETDATE()"))
        ParentTableCM.Current("timetab_user_TechId") = Me.MdiParent.User_View.TechId
        ' The office name is looked up for the client office id held by the MDI parent and stored
        ' on the row for display.
        ParentTableCM.Current("office_Name") = CaltaVik.Globals.ExecuteScalar("SELECT office_Name FROM istOffice WHERE office_sysactive=1 AND office_TechId=" & Me.MdiParent.OfficeTechID_Client.ToString)

        ' Starts from the date part of the server timestamp; SetDateForMonday below moves it back
        ' to that week's Monday and sets the week number from it.
        ParentTableCM.Current("timetab_Date") = CDate(ParentTableCM.Current("timetab_RegDate")).Date
        Me.SetDateForMonday()
        Dim Act_Monday As Date
        If Me._TimeTableType = Enums.TimeTableType.Jelenlet Then
            ' Counting Monday as 0 and Sunday as 6, subtracting that many days lands on this week's
            ' Monday. A Wednesday steps back 2 days.
            Act_Monday = Now.Date.AddDays(-1 * ((Now.Date.DayOfWeek + 6) Mod 7))
            ' For attendance the date is replaced by the current week's Monday from the local
            ' clock, so a new attendance row can only be for the current week.
            ParentTableCM.Current("timetab_date") = Act_Monday.Date
            Me.timetab_Date.Enabled = False 'Következő héten ne engedélyezzük, de az aktuálisat ill. aktuális+1 napit igen
            Me.EnableDaysAttendance(Act_Monday.Date, Now.Date)
        Else
            ' For assignment the date stays editable; slots for today and earlier days of the
            ' current week are locked.
            Me.EnableDaysAssignment(CDate(ParentTableCM.Current("timetab_Date")).Date, Now.Date) 'a mai napinál korábbit ne legyen módosítható
        End If
        ' FirstLoad defaults to True here, so all fourteen time fields get the default hours for
        ' the week starting on the row's date.
        Me.SetDateForDays(CDate(ParentTableCM.Current("timetab_Date")))

        Select Case _TimeTableType
            Case Enums.TimeTableType.Beosztas
                ParentTableCM.Current("timetab_PrePost") = 0
            Case Enums.TimeTableType.Jelenlet
                ParentTableCM.Current("timetab_PrePost") = 1
        End Select

        ' Pushes the values written straight into the current row out to the bound controls.
        ParentTableCM.Refresh()
        Me.timetab_Date.Focus()
    End Sub

    ''' <summary>
    ''' Computes the seven days from a Monday in one of two modes. With FirstLoad True it overwrites
    ''' the times: Monday to Friday 09:00 to 17:00, Saturday and Sunday with start equal to end at
    ''' midnight, a zero-length day. With FirstLoad False it keeps each time of day and moves all
    ''' fourteen values by the number of days between StartTime1's date and the new Monday. If
    ''' StartTime1 is empty, CDate throws; the validation handler that uses False catches and
    ''' ignores it.
    ''' </summary>
    Private Sub SetDateForDays(ByVal Monday As Date, Optional ByVal FirstLoad As Boolean = True)
        'A megadott napról kiszámolja a hét összes napjának dátumát
        Dim intDateDiff As Long
        ' Time of day is dropped so the added hours give exact 09:00 and 17:00 values.
        Dim Hetfo As Date = Monday.Date
        'Ha FirstLoad =TRUE akkor beteszi az idő mezőkbe 9 és 17 órát
        If FirstLoad = True Then
            ParentTableCM.Current("timetab_StartTime1") = Hetfo.AddDays(0).AddHours(9)
            ParentTableCM.Current("timetab_EndTime1") = Hetfo.AddDays(0).AddHours(17)
            ParentTableCM.Current("timetab_StartTime2") = Hetfo.AddDays(1).AddHours(9)
            ParentTableCM.Current("timetab_EndTime2") = Hetfo.AddDays(1).AddHours(17)
            ParentTableCM.Current("timetab_StartTime3") = Hetfo.AddDays(2).AddHours(9)
            ParentTableCM.Current("timetab_EndTime3") = Hetfo.AddDays(2).AddHours(17)
            ParentTableCM.Current("timetab_StartTime4") = Hetfo.AddDays(3).AddHours(9)
            ParentTableCM.Current("timetab_EndTime4") = Hetfo.AddDays(3).AddHours(17)
            ParentTableCM.Current("timetab_StartTime5") = Hetfo.AddDays(4).AddHours(9)
            ParentTableCM.Current("timetab_EndTime5") = Hetfo.AddDays(4).AddHours(17)
            ' Weekend slots get no working hours by default: start and end are the same instant.
            ParentTableCM.Current("timetab_StartTime6") = Hetfo.AddDays(5)
            ParentTableCM.Current("timetab_EndTime6") = Hetfo.AddDays(5)
            ParentTableCM.Current("timetab_StartTime7") = Hetfo.AddDays(6)
            ParentTableCM.Current("timetab_EndTime7") = Hetfo.AddDays(6)
        Else
            ' Whole-day difference between the old week's Monday (taken from StartTime1) and the
            ' new one; if StartTime1 is a Monday at 09:00 and the new Monday is 7 days later, the
            ' result is 7 and every slot moves one week forward, keeping its time.
            intDateDiff = DateDiff(DateInterval.Day, CDate(ParentTableCM.Current("timetab_StartTime1")).Date, Hetfo.Date)
            If FirstLoad = False Then
                ParentTableCM.Current("timetab_StartTime1") = CDate(ParentTableCM.Current("timetab_StartTime1")).AddDays(intDateDiff)
                ParentTableCM.Current("timetab_EndTime1") = CDate(ParentTableCM.Current("timetab_EndTime1")).AddDays(intDateDiff)
                ParentTableCM.Current("timetab_StartTime2") = CDate(ParentTableCM.Current("timetab_StartTime2")).AddDays(intDateDiff)
                ParentTableCM.Current("timetab_EndTime2") = CDate(ParentTableCM.Current("timetab_EndTime2")).AddDays(intDateDiff)
                ParentTableCM.Current("timetab_StartTime3") = CDate(ParentTableCM.Current("timetab_StartTime3")).AddDays(intDateDiff)
                ParentTableCM.Current("timetab_EndTime3") = CDate(ParentTableCM.Current("timetab_EndTime3")).AddDays(intDateDiff)
                ParentTableCM.Current("timetab_StartTime4") = CDate(ParentTableCM.Current("timetab_StartTime4")).AddDays(intDateDiff)
                ParentTableCM.Current("timetab_EndTime4") = CDate(ParentTableCM.Current("timetab_EndTime4")).AddDays(intDateDiff)
                ParentTableCM.Current("timetab_StartTime5") = CDate(ParentTableCM.Current("timetab_StartTime5")).AddDays(intDateDiff)
                ParentTableCM.Current("timetab_EndTime5") = CDate(ParentTableCM.Current("timetab_EndTime5")).AddDays(intDateDiff)
                ParentTableCM.Current("timetab_StartTime6") = CDate(ParentTableCM.Current("timetab_StartTime6")).AddDays(intDateDiff)
                ParentTableCM.Current("timetab_EndTime6") = CDate(ParentTableCM.Current("timetab_EndTime6")).AddDays(intDateDiff)
                ParentTableCM.Current("timetab_StartTime7") = CDate(ParentTableCM.Current("timetab_StartTime7")).AddDays(intDateDiff)
                ParentTableCM.Current("timetab_EndTime7") = CDate(ParentTableCM.Current("timetab_EndTime7")).AddDays(intDateDiff)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Moves timetab_Date back to the Monday of its week, recomputes the stored week number, then
    ''' relabels the day captions. Any error, such as an empty date read late-bound, is swallowed
    ''' and leaves the row as it was.
    ''' </summary>
    Private Sub SetDateForMonday()
        'A dátum mezőben beállított napról alakítja át a hét legelső napjára
        Try
            If ParentTableCM.Count > 0 Then
                ' Each weekday maps to a fixed step back: Tuesday goes back 1 day, Sunday goes
                ' back 6, Monday stays.
                Select Case ParentTableCM.Current("timetab_Date").DayOfWeek
                    Case DayOfWeek.Monday
                        ParentTableCM.Current("timetab_Date") = ParentTableCM.Current("timetab_Date").AddDays(0)
                    Case DayOfWeek.Tuesday
                        ParentTableCM.Current("timetab_Date") = ParentTableCM.Current("timetab_Date").AddDays(-1)
                    Case DayOfWeek.Wednesday
                        ParentTableCM.Current("timetab_Date") = ParentTableCM.Current("timetab_Date").AddDays(-2)
                    Case DayOfWeek.Thursday
                        ParentTableCM.Current("timetab_Date") = ParentTableCM.Current("timetab_Date").AddDays(-3)
                    Case DayOfWeek.Friday
                        ParentTableCM.Current("timetab_Date") = ParentTableCM.Current("timetab_Date").AddDays(-4)
                    Case DayOfWeek.Saturday
                        ParentTableCM.Current("timetab_Date") = ParentTableCM.Current("timetab_Date").AddDays(-5)
                    Case DayOfWeek.Sunday
                        ParentTableCM.Current("timetab_Date") = ParentTableCM.Current("timetab_Date").AddDays(-6)
                End Select
                ' Week numbers use Monday-first weeks with week 1 being the first full week of the
                ' year, computed from the Monday just set.
                ParentTableCM.Current("timetab_WeekOfYear") = DatePart(DateInterval.WeekOfYear, CDate(ParentTableCM.Current("timetab_Date")), FirstDayOfWeek.Monday, FirstWeekOfYear.FirstFullWeek)
            End If
            ' Runs even with no rows; SetWeekLabels itself does nothing when the list is empty.
            SetWeekLabels()
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Runs after the user leaves the date field. A non-Monday date only triggers a notice, it is
    ''' not rejected: the date is snapped to Monday, the row is refreshed, the day slots are
    ''' re-evaluated for restricted users, and the existing times are carried into the new week.
    ''' Every error in the sequence is silently ignored.
    ''' </summary>
    Private Sub timetab_Date_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles timetab_Date.Validated
        ' Holds the typed date before snapping, then the snapped Monday once the restricted branch
        ' runs.
        Dim d As Date
        Try
            d = CDate(ParentTableCM.Current("timetab_Date")).Date
            If d.DayOfWeek <> DayOfWeek.Monday Then
                MsgBox("Itt csak hétfői dátumokat lehet megadni.", MsgBoxStyle.Information + MsgBoxStyle.OKOnly, "Hét kezdő dátum")
            End If
            ' Snapping happens after the check, so the user sees the notice and then the corrected
            ' Monday.
            Me.SetDateForMonday()
            Me.ParentTableCM.Refresh()

            d = d.Date
            'Ha nem módosíthatja többiek adatait akkor kisebb dátum nem lehet mint ma
            If CaltaVik.Globals.GetAccess(CaltaVik.Enums.Accesses.Jelenlét_Beosztás_Modify_other_Users) = False Then

                ' Re-reads the row, which now holds the snapped Monday, so the slot rules work on
                ' the week start.
                d = ParentTableCM.Current("timetab_Date")
                Select Case _TimeTableType
                    Case Enums.TimeTableType.Beosztas
                        ' Users with the right to edit others skip this block, so their day slots
                        ' keep their previous enabled state.
                        Me.EnableDaysAssignment(d.Date, Now.Date)
                    Case Enums.TimeTableType.Jelenlet
                        Me.EnableDaysAttendance(d.Date, Now.Date)
                End Select
            End If
            ' Must come after the snapping: the shift is measured from StartTime1's old date to
            ' the new Monday, so times keep their hours but land in the chosen week.
            Me.SetDateForDays(CDate(ParentTableCM.Current("timetab_Date")).Date, False)
        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Keeps the day captions and month heading in step with the record under the cursor.
    ''' </summary>
    Private Sub daldelorTimeTable__PositonChanged() Handles MyBase._PositonChanged
        SetWeekLabels()
    End Sub

    ''' <summary>
    ''' Rewrites the seven day captions from templates whose "x" becomes the day of month of each
    ''' weekday, counted from the row's Monday. A Monday on the 30th of a 31-day month gives 30, 31,
    ''' 1, 2, 3, 4, 5. The month heading shows only the Monday's month, even when the week runs into
    ''' the next one.
    ''' </summary>
    Private Sub SetWeekLabels()
        If ParentTableCM.Count > 0 Then

            HetfoLb.Text = "x. Hétfő:"
            KeddLb.Text = "x. Kedd:"
            SzerdaLb.Text = "x. Szerda:"
            CsutortokLb.Text = "x. Csütörtök:"
            PentekLb.Text = "x. Péntek:"
            SzombatLb.Text = "x. Szombat:"
            VasarnapLb.Text = "x. Vasárnap:"
            HetfoLb.Text = HetfoLb.Text.Replace("x", CDate(ParentTableCM.Current("timetab_Date")).Day.ToString)
            Dim d As Date = CDate(ParentTableCM.Current("timetab_Date"))
            KeddLb.Text = KeddLb.Text.Replace("x", d.AddDays(1).Day.ToString)
            SzerdaLb.Text = SzerdaLb.Text.Replace("x", d.AddDays(2).Day.ToString)
            CsutortokLb.Text = CsutortokLb.Text.Replace("x", d.AddDays(3).Day.ToString)
            PentekLb.Text = PentekLb.Text.Replace("x", d.AddDays(4).Day.ToString)
            SzombatLb.Text = SzombatLb.Text.Replace("x", d.AddDays(5).Day.ToString)
            VasarnapLb.Text = VasarnapLb.Text.Replace("x", d.AddDays(6).Day.ToString)

            ' The month name follows the application's current culture, so the heading changes
            ' with the regional setting.
            Dim Culture As System.Globalization.CultureInfo = System.Windows.Forms.Application.CurrentCulture
            MonthGB.Text = Culture.DateTimeFormat.GetMonthName(CDate(ParentTableCM.Current("timetab_Date")).Month)
            ' Capitalises the first letter, since many cultures return month names in lower case;
            ' the padding on the next line spaces the text inside the group box border.
            MonthGB.Text = MonthGB.Text.Substring(0, 1).ToUpper & MonthGB.Text.Substring(1, MonthGB.Text.Length - 1)
            MonthGB.Text = " " & MonthGB.Text & " "

        End If
    End Sub

    ''' <summary>
    ''' Runs three independent checks before a save, each of which can set e.Cancel; none returns
    ''' early, so one save attempt may show several messages. The first two apply only to new
    ''' records, while the twelve-hour check applies to every save.
    ''' </summary>
    Private Sub daldelorTimeTable__Save(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.SaveEventArg) Handles MyBase._Save
        If Me.FormState = CaltaVik.Enums.FormStates.New_ Then
            ' The owner is the user picked in ComboBox1, which is only enabled for users allowed
            ' to edit others; the rest save under their own default.
            Dim TechId As Integer = CInt(Me.ComboBox1.SelectedValue)
            Dim sel As String
            Dim d As Date
            d = ParentTableCM.Current("timetab_Date")
            'Ezzel a dátummal van-e már felvitel a dolgozónál?
            sel = "SELECT ISNULL(COUNT(*),0) FROM istTimeTable WHERE timetab_user_TechId=" & TechId.ToString & " AND timetab_PrePost=" & IIf(Me._TimeTableType = Enums.TimeTableType.Beosztas, "0", "1") & " AND timetab_Date='" & d.Month.ToString & "/" & d.Day.ToString & "/" & d.Year.ToString & "'"
            If CBool(CaltaVik.Globals.ExecuteScalar(sel)) = True Then
                MsgBox(CaltaVik.Globals.GetMessage(348), MsgBoxStyle.OKOnly + MsgBoxStyle.Exclamation, "Hiba")
                e.Cancel = True
                Me.timetab_Date.Focus()
            End If
        End If
        If Me.FormState = Enums.FormStates.New_ Then
            If Me._TimeTableType = Enums.TimeTableType.Beosztas Then
                Dim d As Date
                Dim AlheteDatum As Date
                d = ParentTableCM.Current("timetab_date")
                ' Same Monday formula as the AddNew handler; on a Wednesday it steps back 2 days.
                AlheteDatum = Now.Date.AddDays(-1 * ((Now.Date.DayOfWeek + 6) Mod 7)).Date
                'ha korábbi mint az adott hét hétfője, akkor nem adható fel.
                If d < AlheteDatum Then
                    MsgBox("Visszamenőleg nem lehet beosztást készíteni.", MsgBoxStyle.Information + MsgBoxStyle.OKOnly, "Beosztás mentése")
                    e.Cancel = True
                End If
            End If
        End If

        ' blnHibas collects a failure from any of the seven days, so one message covers them all.
        Dim t As TimeSpan
        Dim blnHibas As Boolean = False
        Dim d1 As Date
        d1 = CDate(to_1.Value)
        t = d1.Subtract(CDate(fr_1.Value))
        ' Length is measured from the Hours and Minutes parts of each end-minus-start span,
        ' seconds ignored: 08:00 to 20:30 gives 12 + 30/60 = 12.5 and fails, while exactly 12:00
        ' passes.
        If t.Hours + t.Minutes / 60 > 12 Then
            blnHibas = True
        End If
        d1 = CDate(to_2.Value)
        t = d1.Subtract(CDate(fr_2.Value))
        If t.Hours + t.Minutes / 60 > 12 Then
            blnHibas = True
        End If
        d1 = CDate(to_3.Value)
        t = d1.Subtract(CDate(fr_3.Value))
        If t.Hours + t.Minutes / 60 > 12 Then
            blnHibas = True
        End If
        d1 = CDate(to_4.Value)
        t = d1.Subtract(CDate(fr_4.Value))
        If t.Hours + t.Minutes / 60 > 12 Then
            blnHibas = True
        End If
        d1 = CDate(to_5.Value)
        t = d1.Subtract(CDate(fr_5.Value))
        If t.Hours + t.Minutes / 60 > 12 Then
            blnHibas = True
        End If
        d1 = CDate(to_6.Value)
        t = d1.Subtract(CDate(fr_6.Value))
        If t.Hours + t.Minutes / 60 > 12 Then
            blnHibas = True
        End If
        d1 = CDate(to_7.Value)
        t = d1.Subtract(CDate(fr_7.Value))
        If t.Hours + t.Minutes / 60 > 12 Then
            blnHibas = True
        End If
        If blnHibas = True Then
            MsgBox("A munka törvénykönyve alapján napi 12 óránál nem lehet hosszabb a munkaidő.", MsgBoxStyle.Information + MsgBoxStyle.OKOnly, "Jelenlét - beosztás")
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' A saved record's week cannot be moved while editing; the form-state handler also disables
    ''' this field outside New.
    ''' </summary>
    Private Sub daldelorTimeTable__Modify() Handles MyBase._Modify
        Me.timetab_Date.Enabled = False
    End Sub

    ''' <summary>
    ''' Asks for a month and an optional user, loads every row of this form's type whose week
    ''' touches that month, and shows, prints or exports the report depending on the button pressed.
    ''' The filter form is disposed whether or not the dialog was confirmed.
    ''' </summary>
    Private Sub daldelorTimeTable__Print(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.PrintEventArg) Handles MyBase._Print
        ' Cleared first so the report holds only the rows loaded below; a cancelled dialog leaves
        ' the table empty.
        Me.TimeTableDS.isvTimeTable.Rows.Clear()
        ' The filter form receives the current user's id and whether the print right is held.
        Dim FilterForm As New daldelorTimeTableReportFilter(Me.MdiParent.User_View.TechId, CaltaVik.Globals.GetAccess(CaltaVik.Enums.Accesses.Nyomtatás_a_kiirások_menüpontból))

        If FilterForm.ShowDialog = DialogResult.OK Then
            Dim strSQL As String
            Dim dteFilterDate As Date = FilterForm.Out_FilterDate

            'Core rész ************
            strSQL = "SELECT * FROM isvTimeTable WHERE " & IIf(CDbl(FilterForm.Out_FilterUserTechId) > 0, "user_TechId=" & FilterForm.Out_FilterUserTechId & " AND", "") & " timetab_PrePost=" & IIf(Me._TimeTableType = Enums.TimeTableType.Beosztas, "0", "1")
            'Azok a hetek is kellenek, amelyeknek bármelyik napja a megadott hónapba esik:
            'YEAR(dátum)=/=filterdate.year/ AND MONTH(dátum)=/=filterdate.month/
            'OR
            '(YEAR(dátum +1)=/=filterdate.year/ AND MONTH(dátum+1)=/=filterdate.month/)
            'OR 
            '(YEAR(dátum +2)=/=filterdate.year/ AND MONTH(dátum+2)=/=filterdate.month/) stb...
            strSQL = strSQL & " AND "
            ' Seven terms test the Monday and each of the next six days; a week whose Monday falls
            ' on the 29th of the previous month still matches when one of its later days lies in
            ' the chosen month.
            strSQL &= "((YEAR(timetab_Date)=" & dteFilterDate.Year.ToString & " AND MONTH(timetab_Date)=" & dteFilterDate.Month.ToString & ")"
            strSQL &= " OR (YEAR(DATEADD(day,1,timetab_Date))=" & dteFilterDate.Year.ToString & " AND MONTH(DATEADD(day,1,timetab_Date))=" & dteFilterDate.Month.ToString & ")"
            strSQL &= " OR (YEAR(DATEADD(day,2,timetab_Date))=" & dteFilterDate.Year.ToString & " AND MONTH(DATEADD(day,2,timetab_Date))=" & dteFilterDate.Month.ToString & ")"
            strSQL &= " OR (YEAR(DATEADD(day,3,timetab_Date))=" & dteFilterDate.Year.ToString & " AND MONTH(DATEADD(day,3,timetab_Date))=" & dteFilterDate.Month.ToString & ")"
            strSQL &= " OR (YEAR(DATEADD(day,4,timetab_Date))=" & dteFilterDate.Year.ToString & " AND MONTH(DATEADD(day,4,timetab_Date))=" & dteFilterDate.Month.ToString & ")"
            strSQL &= " OR (YEAR(DATEADD(day,5,timetab_Date))=" & dteFilterDate.Year.ToString & " AND MONTH(DATEADD(day,5,timetab_Date))=" & dteFilterDate.Month.ToString & ")"
            strSQL &= " OR (YEAR(DATEADD(day,6,timetab_Date))=" & dteFilterDate.Year.ToString & " AND MONTH(DATEADD(day,6,timetab_Date))=" & dteFilterDate.Month.ToString & "))"
            'fill *********************
            CaltaVik.Globals.ExecuteReader(strSQL, Nothing, Me.TimeTableDS.isvTimeTable)

            ' The three named report parameters receive the title for this type, the version text
            ' and the chosen filter date.
            Dim ReportForm As New CaltaVik.daldelorPrintView( _
                            "ListaJelenletBeosztas.rpt" _
                            , Me.TimeTableDS _
                            , "" _
                            , New String() {"Cim", "Verzio", "Idoszak"} _
                            , New String() {IIf(Me._TimeTableType = Enums.TimeTableType.Beosztas, "Beosztás adott hónapban", "Jelenlét adott hónapban"), CaltaVik.Globals.VersionInReport, CStr(dteFilterDate)} _
                            , "" _
                            , Nothing _
                            , Nothing _
                            , Nothing _
                            , IIf(Me._TimeTableType = Enums.TimeTableType.Beosztas, "Beosztás", "Jelenlét") _
                            , 0 _
                            , 0 _
                            , 0 _
                            , 0)
            Select Case e.NavigatorBTN
                Case CaltaVik.Enums.NavigatorButtons.Papírképt
                    ' The preview is handed to the MDI parent to show; print and export close the
                    ' report form themselves once done.
                    Me.MdiParent.FormBirth(ReportForm, Me)
                Case CaltaVik.Enums.NavigatorButtons.Nyomtat
                    ReportForm.Print()
                    ReportForm.Close()
                Case CaltaVik.Enums.NavigatorButtons.Export
                    ReportForm.Export()
                    ReportForm.Close()
            End Select
        End If
        FilterForm.Dispose()
    End Sub

    ''' <summary>
    ''' Runs on every state change. It first sets which of the user selector and date field may be
    ''' used, then, for users without the right to edit others, restricts editing of a record by its
    ''' week. Assignments become read-only once their Sunday is today or past; attendance is
    ''' editable only for the current week. Any other state than Modify gets no week checks.
    ''' </summary>
    Private Sub daldelorTimeTable__FormStateChanged(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.FormStateChangedEventArg) Handles MyBase._FormStateChanged
        'beosztás esetén csak az aktuális hét módosítható
        'Dátum ellenőrzése, jogosultság és a jelenlét/beosztás jogok feltérképezése
        Dim Ma As Date
        Dim Datum As Date
        Ma = Now.Date

        '-------------------------------------------------
        'a beosztás/jelenlét módosítása engedélyezve
        '-------------------------------------------------
        If FormState = Enums.FormStates.New_ Then
            ' Choosing another user for a new record needs the right to edit other users'
            ' timetables.
            If CaltaVik.Globals.GetAccess(CaltaVik.Enums.Accesses.Jelenlét_Beosztás_Modify_other_Users) = True Then
                Me.ComboBox1.Enabled = True
            Else
                Me.ComboBox1.Enabled = False
            End If
            Me.timetab_Date.Enabled = True
        Else
            Me.ComboBox1.Enabled = False
            Me.timetab_Date.Enabled = False
        End If
        ' Reading the date fails when there is no current row, and an empty date gives nothing to
        ' check; both leave the handler without week restrictions.
        Try
            'Aktuális hét napjai ellenőrzése, mikor melyiket lehet módosítani.
            If IsDBNull(ParentTableCM.Current("timetab_date")) Then
                Exit Sub
            End If

        Catch
            Exit Sub 'Ha nem tudja lekérdezni a dátumot akkor kilép
        End Try
        '-------------------------------------------------
        'nincs mit ellenőrizni, ha jogosult a szerkesztésre
        '-------------------------------------------------
        If CaltaVik.Globals.GetAccess(CaltaVik.Enums.Accesses.Jelenlét_Beosztás_Modify_other_Users) = True Then
            Exit Sub 'ha jogosult, akkor nem kell korlátozni
        End If

        Datum = ParentTableCM.Current("timetab_date")

        Select Case FormState
            Case Enums.FormStates.Modify
                Select Case _TimeTableType
                    Case Enums.TimeTableType.Beosztas
                        ' With a Monday date, the week's Sunday is Datum+6; on that Sunday itself
                        ' the comparison is already true, so the current assignment week turns
                        ' read-only on its last day.
                        If Datum.AddDays(6) <= Ma Then
                            ' The record drops to ReadOnly; a ReadOnly state matches no case in
                            ' this Select, so the handler does nothing more for it.
                            FormState = Enums.FormStates.ReadOnly
                            MsgBox("A beosztás visszamenőleg nem módosítható.")
                        Else
                            Me.EnableDaysAssignment(Datum, Ma)
                        End If
                    Case Enums.TimeTableType.Jelenlet
                        'Az adott hetet le kell szűkíteni a hétfő kezdő dátumára
                        If Datum.DayOfWeek <> DayOfWeek.Monday Then
                            ' Dates already stored as Mondays, as SetDateForMonday leaves them,
                            ' pass through unchanged.
                            Datum = Datum.AddDays(-1 * (Datum.DayOfWeek - 1))
                        End If
                        ' Only the Monday of the week containing today keeps attendance editable.
                        If Datum <> Ma.AddDays(-1 * ((Ma.DayOfWeek + 6) Mod 7)) Then
                            FormState = Enums.FormStates.ReadOnly
                            MsgBox("Csak az aktuális heti jelenlét szerkeszthető.")
                        Else
                            Me.EnableDaysAttendance(Datum, Ma)
                        End If
                End Select
        End Select

    End Sub
    ''' <summary>
    ''' Enables or disables each day's three controls, the day field and the from and to times,
    ''' together. Unlike the attendance version, it also enables slots, so it can undo earlier
    ''' locking. In states other than New and Modify no control is touched.
    ''' </summary>
    Private Sub EnableDaysAssignment(ByVal FormDatum As Date, ByVal MaiDatum As Date)
        'ha a dolgozó a mai hét beosztását módosítja, akkor a mai napig bezárólag a napok letiltva,
        '                           más héten minden nap módosítható.
        Dim z As Integer
        ' Any week other than the current one gives z=0, and every day slot is enabled. In the
        ' current week, z is today's day number (Monday 1 to Sunday 7) and slots 1 to z are
        ' disabled. On a Wednesday (3), Monday to Wednesday are locked and Thursday onward stay editable.
        If FormDatum.Date <> MaiDatum.AddDays(-1 * ((MaiDatum.DayOfWeek + 6) Mod 7)).Date Then
            z = 0
        Else
            z = (MaiDatum.DayOfWeek + 6) Mod 7 + 1
        End If

        ' The seven blocks differ only in their threshold 1 to 7, so slot n is locked exactly when
        ' z is n or more.
        If FormState = Enums.FormStates.New_ Or FormState = Enums.FormStates.Modify Then
            Select Case z
                Case Is >= 1
                    Me.d_1.Enabled = False
                    Me.fr_1.Enabled = False
                    Me.to_1.Enabled = False
                Case Else
                    Me.d_1.Enabled = True
                    Me.fr_1.Enabled = True
                    Me.to_1.Enabled = True
            End Select
            Select Case z
                Case Is >= 2
                    Me.d_2.Enabled = False
                    Me.fr_2.Enabled = False
                    Me.to_2.Enabled = False
                Case Else
                    Me.d_2.Enabled = True
                    Me.fr_2.Enabled = True
                    Me.to_2.Enabled = True
            End Select
            Select Case z
                Case Is >= 3
                    Me.d_3.Enabled = False
                    Me.fr_3.Enabled = False
                    Me.to_3.Enabled = False
                Case Else
                    Me.d_3.Enabled = True
                    Me.fr_3.Enabled = True
                    Me.to_3.Enabled = True
            End Select
            Select Case z
                Case Is >= 4
                    Me.d_4.Enabled = False
                    Me.fr_4.Enabled = False
                    Me.to_4.Enabled = False
                Case Else
                    Me.d_4.Enabled = True
                    Me.fr_4.Enabled = True
                    Me.to_4.Enabled = True
            End Select
            Select Case z
                Case Is >= 5
                    Me.d_5.Enabled = False
                    Me.fr_5.Enabled = False
                    Me.to_5.Enabled = False
                Case Else
                    Me.d_5.Enabled = True
                    Me.fr_5.Enabled = True
                    Me.to_5.Enabled = True
            End Select
            Select Case z
                Case Is >= 6
                    Me.d_6.Enabled = False
                    Me.fr_6.Enabled = False
                    Me.to_6.Enabled = False
                Case Else
                    Me.d_6.Enabled = True
                    Me.fr_6.Enabled = True
                    Me.to_6.Enabled = True
            End Select
            Select Case z
                Case Is >= 7
                    Me.d_7.Enabled = False
                    Me.fr_7.Enabled = False
                    Me.to_7.Enabled = False
                Case Else
                    Me.d_7.Enabled = True
                    Me.fr_7.Enabled = True
                    Me.to_7.Enabled = True
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Used only for the current week: if FormDatum's Monday is not this week's, the method leaves
    ''' every control as it was. Inside the current week it disables days after today and never
    ''' enables any slot, so slots locked earlier stay locked until other code enables them.
    ''' </summary>
    Private Sub EnableDaysAttendance(ByVal FormDatum As Date, ByVal MaiDatum As Date)
        'ha a dolgozó módosítja a mai hét jelenlétét, akkor csak a mai napnál korábbit ill mai napot lehet módosítani
        'Az adott hetet le kell szűkíteni a hétfő kezdő dátumára
        Dim Hetfo As Date = FormDatum.AddDays(-1 * (FormDatum.DayOfWeek - 1)).Date
        Dim z As Integer
        ' Skipping here means attendance slots for other weeks keep whatever state they had.
        If Hetfo.Date <> MaiDatum.AddDays(-1 * ((MaiDatum.DayOfWeek + 6) Mod 7)).Date Then Exit Sub


        If FormState = Enums.FormStates.New_ Or FormState = Enums.FormStates.Modify Then
            'mai napnál későbbi napokat letiltja
            z = (Now.DayOfWeek + 6) Mod 7 + 1
            If z < 7 Then 'Sunday=7
                Me.d_7.Enabled = False
                Me.fr_7.Enabled = False
                Me.to_7.Enabled = False
            End If

            If z < 6 Then 'Saturday=6
                Me.d_6.Enabled = False
                Me.fr_6.Enabled = False
                Me.to_6.Enabled = False
            End If
            If z < 5 Then 'Friday=5
                Me.d_5.Enabled = False
                Me.fr_5.Enabled = False
                Me.to_5.Enabled = False
            End If
            If z < 4 Then 'Thursday=4
                Me.d_4.Enabled = False
                Me.fr_4.Enabled = False
                Me.to_4.Enabled = False
            End If
            If z < 3 Then 'Wednesday=3
                Me.d_3.Enabled = False
                Me.fr_3.Enabled = False
                Me.to_3.Enabled = False
            End If
            If z < 2 Then 'Tuesday =2
                Me.d_2.Enabled = False
                Me.fr_2.Enabled = False
                Me.to_2.Enabled = False
            End If
            If z < 1 Then 'Monday = 1
                Me.d_1.Enabled = False
                Me.fr_1.Enabled = False
                Me.to_1.Enabled = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' When the form opens read-only, it looks up a record of this type dated on the current week's
    ''' Monday and, if one exists, hands its id to ID to bring that week into view.
    ''' </summary>
    Private Sub daldelorTimeTable_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '==================================================
        'Megnyitáskor keressen rá az aktuális hét rekordjára
        '==================================================
        If FormState = Enums.FormStates.ReadOnly Then
            Dim strSEL As String = ""
            Dim intID As Integer
            ' Monday of the current week from the local clock, formatted below into a SQL date
            ' literal by the shared helper.
            Dim d As Date = Now.Date.AddDays(-1 * ((Now.DayOfWeek + 6) Mod 7))
            Dim sqlDate As String
            sqlDate = CaltaVik.Globals.Date2SqlStr(d.Date)
            If _TimeTableType = Enums.TimeTableType.Beosztas Then
                strSEL = "select top 1 timetab_UniId from istTimeTable where timetab_Date=" & sqlDate & " AND timetab_PrePost=0"
            Else
                strSEL = "select top 1 timetab_UniId from istTimeTable where timetab_Date=" & sqlDate & " AND timetab_PrePost=1"
            End If
            intID = CInt(CaltaVik.Globals.ExecuteScalar(strSEL))
            ' A result of 0, when no such row exists, leaves ID unchanged.
            If intID <> 0 Then ID = intID
        End If

    End Sub


End Class
