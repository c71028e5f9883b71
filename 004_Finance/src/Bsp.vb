' Imports fixed-width BSP text files into the form's istBSP table and then writes rows that are
' not yet stored to the database. ImportFiles reads each file through ImportBSP, which passes
' every line to AnalizeBSPLine. A header line, marked '0' at column 6, sets the period, and each
' detail line, marked '1', becomes a row. SaveToDb then inserts each row whose raw line is not
' already stored and steps the progress bar. Finally the form's table is refilled from its data
' adapter.
Imports System.Data.SqlClient
Imports System.IO
Imports CaltaVik.Globals


Public Class Bsp

    Private MyForm As daldelorBSP
    Private Connection As SqlConnection

    Private FileNames() As String

    Private sign As Integer

    Sub New(ByVal MyForm As daldelorBSP, ByVal FileNames() As String, ByVal Connection As SqlConnection)
        Me.MyForm = MyForm
        Me.FileNames = FileNames
        Me.Connection = Connection
    End Sub

    ''' <summary>
    ''' Year and month are ByRef so a header's period carries over to the detail lines after it. A
    ''' header must come first, otherwise CDate gets "20..01", throws, and ImportBSP's catch stops
    ''' that file.
    ''' </summary>
    Private Sub AnalizeBSPLine(ByVal line As String, ByRef year As String, ByRef month As String)
        Dim dataRow As BspDS.istBSPRow = MyForm.BspDS.istBSP.NewistBSPRow

        ' In VB an empty string equals Nothing, so blank lines are skipped as well.
        If line <> Nothing Then
            ' Positions are zero-based. A non-empty line shorter than 20 characters throws here,
            ' and a detail line needs at least 160 characters to reach the sign at 159.
            Dim type As String = line.Substring(19, 1)
            If line.Substring(6, 1) = "0" Then
                month = line.Substring(7, 2)
                year = line.Substring(9, 2)
            End If
            If line.Substring(6, 1) = "1" Then

                ' The nine-character text is converted to a number for the comparison, so all
                ' zeros means no QUALARA.
                If line.Substring(54, 9) <> 0 Then
                    dataRow.bsp_QUALARA = True
                Else
                    dataRow.bsp_QUALARA = False
                End If

                ' A "+" at position 159 means positive and anything else negative. A nonzero QUALARA
                ' amount flips the sign, and QUALARA lines of type 3 or 4 are always negative.
                sign = -1
                If line.Substring(159, 1) = "+" Then
                    sign = 1
                End If

                ' With '+', QUALARA and type 1, sign goes -1, then 1, then back to -1. With '-',
                ' QUALARA and type 1 it ends as 1.
                If dataRow.bsp_QUALARA Then sign = sign * -1

                If dataRow.bsp_QUALARA And (type = "3" Or type = "4") Then
                    sign = -1
                End If

                ' Header month MM and year YY give the first day of the period, built from the
                ' text "20YY.MM.01".
                dataRow.bsp_Month = CDate("20" & year & "." & month & "." & "01")
                dataRow.bsp_IATACode = line.Substring(7, 8)
                dataRow.bsp_AirlineCode = line.Substring(15, 3)
                ' The type digit is converted to a number and raised by one, so '3' gives 4.
                dataRow.bsp_bsptranstype_UniId = line.Substring(19, 1) + 1

                dataRow.bsp_FlightTicketNumber = line.Substring(20, 10)
                ' The date is stored as DDMMYY at columns 35 to 40 and rearranged into year, month
                ' and day order.
                dataRow.bsp_MakeoutDate = CDate("20" & line.Substring(39, 2) & "." & line.Substring(37, 2) & "." & line.Substring(35, 2))
                dataRow.bsp_PriceGross = line.Substring(45, 9) * sign
                dataRow.bsp_QUALARAPriceGross = line.Substring(54, 9) * sign
                ' The four-digit rate is in hundredths, so '0700' gives 7.
                dataRow.bsp_CommissionRate = line.Substring(81, 4) / 100
                dataRow.bsp_Tax = line.Substring(63, 9) * sign
                dataRow.bsp_CancelationPenalty = line.Substring(72, 9)

                If type = "4" Then
                    ' Type 4 commission is always negative, whatever the sign.
                    dataRow.bsp_Commission = line.Substring(85, 9) * -1
                Else
                    dataRow.bsp_Commission = line.Substring(85, 9) * sign
                End If

                dataRow.bsp_PriceNet = line.Substring(121, 9) * sign
                dataRow.bsp_Line = line



                MyForm.BspDS.istBSP.AddistBSPRow(dataRow)
            End If

        End If

    End Sub

    ''' <summary>
    ''' Duplicates are found by the whole raw line, so a line seen in an earlier import or earlier
    ''' in this run is not inserted again.
    ''' </summary>
    Private Function RowIsExist(ByVal dataRow As BspDS.istBSPRow) As Boolean
        Dim sql As String = "SELECT COUNT(bsp_Line) FROM istBSP WHERE bsp_Line='" & dataRow.bsp_Line.Replace("'", "''") & "'"
        Dim count As Integer
        Connection.Open()
        Try
            count = ExecuteScalar(sql, Nothing, False)
        Finally
            Connection.Close()
        End Try
        If count > 0 Then Return True Else Return False
    End Function

    ''' <summary>
    ''' Dates are written as month/day/year text, and a decimal comma in the rate is turned into a
    ''' point so SQL reads it as a number.
    ''' </summary>
    Private Sub InsertRow(ByVal dataRow As BspDS.istBSPRow)
        Dim qualara As String
        If dataRow.bsp_QUALARA Then qualara = "1" Else qualara = "0"
        Dim sql As String
        sql = _
            "INSERT INTO istBSP " & _
            "(bsp_bsptranstype_UniId, bsp_FlightTicketNumber, bsp_AirlineCode, bsp_IATACode, bsp_PriceNet, bsp_PriceGross, bsp_QUALARAPriceGross, bsp_Tax, bsp_Commission, bsp_CommissionRate, bsp_MakeoutDate, bsp_QUALARA,bsp_Month, bsp_CancelationPenalty, bsp_Line) " & _
            "VALUES (" & dataRow.bsp_bsptranstype_UniId & ",'" & _
                        dataRow.bsp_FlightTicketNumber.Replace("'", "''") & "','" & _
                        dataRow.bsp_AirlineCode.Replace("'", "''") & "','" & _
                        dataRow.bsp_IATACode.Replace("'", "''") & "'," & _
                        dataRow.bsp_PriceNet & "," & _
                        dataRow.bsp_PriceGross & "," & _
                        dataRow.bsp_QUALARAPriceGross & "," & _
                        dataRow.bsp_Tax & "," & _
                        dataRow.bsp_Commission & "," & _
                        dataRow.bsp_CommissionRate.ToString.Replace(",", ".") & ",'" & _
                        Month(dataRow.bsp_MakeoutDate.ToString) & "/" & _
                        DateAndTime.Day(dataRow.bsp_MakeoutDate.ToString) & "/" & _
                        Year(dataRow.bsp_MakeoutDate.ToString) & "'," & _
                        qualara & ",'" & _
                        Month(dataRow.bsp_Month.ToString) & "/" & _
                        DateAndTime.Day(dataRow.bsp_Month.ToString) & "/" & _
                        Year(dataRow.bsp_Month.ToString) & "'," & _
                        dataRow.bsp_CancelationPenalty & ",'" & _
                        dataRow.bsp_Line.Replace("'", "''") & "')"
        ' The connection is opened only for this single statement and is closed even when the
        ' statement throws.
        Connection.Open()
        Try
            ExecuteNonQurey(sql, Nothing, False)
        Finally
            Connection.Close()
        End Try
    End Sub

    ''' <summary>
    ''' An exception shows its message and ends the loop, and rows inserted before it stay in the
    ''' database. Skipped duplicates still step the bar.
    ''' </summary>
    Private Sub SaveToDb()
        Dim c As Integer = 0
        Try
            For Each dataRow As BspDS.istBSPRow In MyForm.BspDS.istBSP.Rows
                If Not RowIsExist(dataRow) Then InsertRow(dataRow)
                MyForm.pbImport.PerformStep()
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ImportBSP(ByVal fileName As String)
        ' The stream is declared outside Try so that Finally can close it even when opening or
        ' reading fails.
        Dim file As FileStream = Nothing
        Try
            file = New FileStream(fileName, FileMode.Open, FileAccess.Read)
            Dim sr As New StreamReader(file)
            Dim month As String = ""
            Dim year As String = ""

            While sr.Peek() > -1
                AnalizeBSPLine(sr.ReadLine, year, month)
            End While

            sr.Close()
        Catch ex As Exception
            ' After a failure, rows already parsed from this file stay in the table, and
            ' ImportFiles goes on with the next file.
            MsgBox("Az importálás nem sikerült!" & ex.Message, MsgBoxStyle.Exclamation, "Hiba!")
        Finally
            If file IsNot Nothing Then file.Close()
        End Try
    End Sub

    Sub ImportFiles()
        ' The import screen is repainted (Mono: once the file dialog has closed no form is active).
        MyForm.Refresh()
        MyForm.sbpImport.Text = "Importálás folyamatban..."

        'BSP állomány importálása
        Dim FileName As String
        For Each FileName In FileNames
            ImportBSP(FileName)
        Next

        ' The maximum is set only after all files are parsed, giving one step per row that
        ' SaveToDb visits.
        MyForm.pbImport.Maximum = MyForm.BspDS.istBSP.Rows.Count
        SaveToDb()

        MyForm.sbpImport.Text = "Importálás kész"

        ' The parsed rows are discarded and the table is refilled through the form's data adapter.
        MyForm.BspDS.istBSP.Clear()
        MyForm.BspDA.Fill(MyForm.BspDS.istBSP)
    End Sub

End Class
