' Lets the user choose a finance year (or all years) and a reservation period filter, and stores
' the choices in shared fields on daldelorMain. On load, it reads the years that occur in
' invoices, suppliers and active reservations into two combo boxes. It then restores the checkbox,
' radio buttons and date pickers from the current shared values. The Set button checks only the
' input that the selected option needs, and marks a missing input with ErrorProvider1. Cancel
' closes the form without writing anything. Any load failure is rethrown as
' CollectFinanceYearsException, which carries the last SQL text.
Option Strict On
Option Explicit On 

Imports System.Data.SqlClient
Public Class daldelorSetFinanceYear
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Created in Load and reused for both year queries.
    ''' </summary>
    Private connection As SqlConnection

#Region "Inner Exceptions"
    ''' <summary>
    ''' Wraps a load failure with the last SQL command and the inner exception text, plus a
    ''' Hungarian user-facing message, and logs itself through CaltaVik.Globals.Log as it is
    ''' constructed.
    ''' </summary>
    Public Class CollectFinanceYearsException
        Inherits daldelorMain.BradeNoException
        Public Sub New(ByVal sqlcmd As String, ByVal ex As Exception)
            MyBase.New( _
                "daldelorSetFinanceYear", _
                System.Environment.NewLine & _
                "The last SQL command was:" & System.Environment.NewLine & sqlcmd & System.Environment.NewLine & _
                System.Environment.NewLine & _
                "The original exception was:" & System.Environment.NewLine & _
                ex.ToString(), _
                "Hiba történt a pénzügyi évek beolvasása során.", _
                ex _
            )
            CaltaVik.Globals.Log(Me)
        End Sub
    End Class
#End Region

    ''' <summary>
    ''' Clears the marks on the three pickers that Set can flag; YearCB's mark is not cleared here.
    ''' </summary>
    Private Sub ClearErrors()
        ErrorProvider1.SetError(IdoponttolC1DE, "")
        ErrorProvider1.SetError(IdoszakFromC1DE, "")
        ErrorProvider1.SetError(AdotevCB, "")
    End Sub

    Private Sub CancelBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelBTN.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The finance year is written before the reservation option is validated, so a later missing
    ''' date still leaves FinanceYear updated while the form stays open. If no reservation radio
    ''' button is checked, ReservationYearType is left unchanged.
    ''' </summary>
    Private Sub SetBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SetBTN.Click
        If AllYearChB.Checked = True Then
            ' 0 stands for all years; Load treats 0 the same way when it ticks AllYearChB.
            daldelorMain.FinanceYear = 0
        Else
            If YearCB.Text.Length = 0 Then
                ErrorProvider1.SetError(YearCB, "Ezen mezők kitöltése kötelező.")
                Exit Sub
            End If
            daldelorMain.FinanceYear = CType(YearCB.Text, Integer)
        End If

        If AktualisRB.Checked Then
            daldelorMain.ReservationYearType = 1
        ElseIf OsszesRB.Checked Then
            daldelorMain.ReservationYearType = 2
        ElseIf IdoszakRB.Checked Then
            ' The range is rejected if either end is empty, but only the From picker gets the
            ' mark.
            If IdoszakFromC1DE.ValueIsDbNull Or IdoszakToC1DE.ValueIsDbNull Then
                ErrorProvider1.SetError(IdoszakFromC1DE, "Ezen mezők kitöltése kötelező.")
                Exit Sub
            End If
            ' Type codes 1 to 5 match the cases that Load restores.
            daldelorMain.ReservationYearType = 3
            daldelorMain.ReservationFrom = CType(IdoszakFromC1DE.Value, Date)
            daldelorMain.ReservationTo = CType(IdoszakToC1DE.Value, Date)
        ElseIf IdoponttolRB.Checked Then
            If IdoponttolC1DE.ValueIsDbNull Then
                ErrorProvider1.SetError(IdoponttolC1DE, "Ezen mezők kitöltése kötelező.")
                Exit Sub
            End If
            daldelorMain.ReservationYearType = 4
            daldelorMain.ReservationFrom = CType(IdoponttolC1DE.Value, Date)
        ElseIf AdottevRB.Checked Then
            If AdotevCB.SelectedValue Is Nothing Then
                ErrorProvider1.SetError(AdotevCB, "Ezen mezők kitöltése kötelező.")
                Exit Sub
            End If
            daldelorMain.ReservationYearType = 5
            daldelorMain.ReservationYear = CType(AdotevCB.SelectedValue, Integer)
        End If
        Me.Close()
    End Sub

    Private Sub daldelorSetFinanceYear_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Set first so that the exception has a message even if the failure happens before the
        ' first query.
        Dim sqlcmd As String = "No SQL command executed yet."
        Try
            connection = New SqlConnection(CaltaVik.Globals.ConnectionString)

            Dim dt As System.Data.DataTable

            Dim yearsarr As New ArrayList
            Dim foglal As New ArrayList

            ' UNION merges years from both tables without duplicates; the loop below drops null
            ' dates.
            sqlcmd = "SELECT YEAR(inv_MakeOutDate) AS year FROM istInvoice " & _
                    "UNION SELECT YEAR(supp_FulFilmentDate) AS year FROM istSupplier"
            dt = CaltaVik.Globals.ExecuteReader(sqlcmd, connection, Nothing, False, Nothing, -1)
            For Each row As DataRow In dt.Rows
                If Not IsDBNull(row("year")) Then
                    yearsarr.Add(row("year"))
                End If
            Next

            ' Adding the current year guarantees that the list is never empty, for example on a
            ' database with no invoices.
            If Not yearsarr.Contains(DateTime.Now.Year) Then
                yearsarr.Add(DateTime.Now.Year)
            End If

            yearsarr.Sort()
            YearCB.DataSource = yearsarr
            ' IndexOf returns -1 when FinanceYear is missing from the list, for example 0 for all
            ' years, which leaves nothing selected.
            YearCB.SelectedIndex = yearsarr.IndexOf(daldelorMain.FinanceYear)

            If daldelorMain.FinanceYear.Equals(0) Then
                AllYearChB.Checked = True
            End If

            ' Unlike the finance years, this list is not sorted, so the current year can end up
            ' last. The Contains check skips repeats.
            sqlcmd = "SELECT DISTINCT YEAR(res_BookingDate) year FROM istReservation" & _
                " WHERE res_SysActive=1"
            dt = CaltaVik.Globals.ExecuteReader(sqlcmd, connection, Nothing, False, Nothing, -1)
            For Each row As DataRow In dt.Rows
                If Not foglal.Contains(row("year")) Then
                    foglal.Add(row("year"))
                End If

            Next

            If Not foglal.Contains(DateTime.Now.Year) Then
                foglal.Add(DateTime.Now.Year)
            End If

            AdotevCB.DataSource = foglal
            ' The initial selection follows FinanceYear; case 5 below replaces it with
            ' ReservationYear.
            AdotevCB.SelectedIndex = foglal.IndexOf(daldelorMain.FinanceYear)

            '#Foglalás/szervezés elemmel kapcsolatos beállítások
            Select Case daldelorMain.ReservationYearType             '#Figyelve a fülön amint vannak értékek.(1-5)
                ' Any stored type outside 1 to 5, including the default 0, falls back to the
                ' current-period option.
                Case 1
                    AktualisRB.Checked = True
                Case 2
                    OsszesRB.Checked = True
                Case 3
                    IdoszakRB.Checked = True
                    IdoszakFromC1DE.Value = daldelorMain.ReservationFrom
                    IdoszakToC1DE.Value = daldelorMain.ReservationTo
                Case 4
                    IdoponttolRB.Checked = True
                    IdoponttolC1DE.Value = daldelorMain.ReservationFrom
                Case 5
                    AdottevRB.Checked = True
                    AdotevCB.SelectedIndex = foglal.IndexOf(daldelorMain.ReservationYear)
                Case Else
                    AktualisRB.Checked = True
            End Select
            ' Called last so the form opens without error marks left over from setting the
            ' controls.
            ClearErrors()
        Catch ex As Exception
            Throw New CollectFinanceYearsException(sqlcmd, ex)
        End Try

    End Sub

    Private Sub IdoszakRB_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IdoszakRB.CheckedChanged
        ' CheckedChanged fires on both check and uncheck, so the pickers are enabled only while
        ' this option is selected.
        IdoszakFromC1DE.Enabled = CBool(IIf(IdoszakRB.Checked = True, True, False))
        IdoszakToC1DE.Enabled = CBool(IIf(IdoszakRB.Checked = True, True, False))
        ErrorProvider1.SetError(IdoszakFromC1DE, "")
    End Sub

    Private Sub IdoponttolRB_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IdoponttolRB.CheckedChanged
        IdoponttolC1DE.Enabled = CBool(IIf(IdoponttolRB.Checked = True, True, False))
        ErrorProvider1.SetError(IdoponttolC1DE, "")
    End Sub

    Private Sub AdottevRB_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AdottevRB.CheckedChanged
        AdotevCB.Enabled = CBool(IIf(AdottevRB.Checked = True, True, False))
    End Sub

    ''' <summary>
    ''' Clears the mark only when the option is selected and a date has been entered.
    ''' </summary>
    Private Sub IdoponttolC1DE_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles IdoponttolC1DE.Validated
        If IdoponttolRB.Checked _
        AndAlso Not IdoponttolC1DE.ValueIsDbNull _
        Then
            ErrorProvider1.SetError(IdoponttolC1DE, "")
        End If
    End Sub

    Private Sub IdoszakFromC1DE_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles IdoszakFromC1DE.Validated
        ' Both ends must be filled, the same condition Set checks, before the mark is removed.
        If IdoszakRB.Checked _
        AndAlso (Not IdoszakFromC1DE.ValueIsDbNull _
        And Not IdoszakToC1DE.ValueIsDbNull) _
        Then
            ErrorProvider1.SetError(IdoszakFromC1DE, "")
        End If
    End Sub

    Private Sub AllYearChB_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AllYearChB.CheckedChanged
        ' Disabled while all years is ticked; Set then ignores YearCB.
        YearCB.Enabled = CBool(IIf(AllYearChB.Checked = True, False, True))
    End Sub
End Class
