' Manages a data form for one unique ticket tied to a reservation and prints it as a report. On
' initialization the form binds its parent data source and a center lookup, then passes a filter
' flag to the select command. The initial load and each position change refill the passenger list
' and, when the ticket changed, the station table shared by the leave and return station controls.
' Printing picks one of two report files by passenger count, then opens, prints or exports it
' according to the navigator button.
Imports CaltaVik

Public Class daldelorUniqueTicket

    Sub New(Optional ByVal id As Integer = 0, Optional ByVal ft As CaltaVik.Enums.FormTypes = CaltaVik.Enums.FormTypes.HasDataListBox)
        MyBase.New(id, ft)

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        If id > 0 Then
            Need_Filter = 0
        Else
            Need_Filter = 1
        End If
    End Sub

    ''' <summary>
    ''' Highest passenger count that still uses the _Dupla report: a list of 7 names uses it, 8
    ''' falls back to the base report.
    ''' </summary>
    Const MAX_RESPASS_COUNT As Integer = 7

    Private Need_Filter As Byte = 1

    Private Sub daldelorUniqueTicket__InitializeDataForm() Handles MyBase._InitializeDataForm
        SetNaviButtons(True, False, True, True, False, True, True)
        SetParentDataSource(UniqueTicketDA, "uniticket_res_TechId", "")

        ' Center view
        AddAssistantView("SELECT center_UniId, center_Name, center_ShortName, center_PostCode, center_City, center_Address, " & _
            "center_Country, center_Telephone, center_Fax, center_Email, " & _
            "center_Web, center_TaxNumber, center_EUTaxNumber, center_CompanyLogo FROM istCenter " & _
            "WHERE center_SysActive=1", UniqueTicketDS1.istCenter, "", -1)
        ' Hands the flag computed in the constructor to the parent adapter's query.
        UniqueTicketDA.SelectCommand.Parameters("@need_filter").Value = Need_Filter
    End Sub

    Private Sub daldelorUniqueTicket__Delete(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.DeleteEventArg) Handles MyBase._Delete
        ' Törlési üzenet testreszabása
        e.ConfirmMessage = GetMessage(469)
    End Sub

    Private Sub daldelorUniqueTicket__Modify() Handles MyBase._Modify
        uniticket_Destination.Focus()
    End Sub

    Private Sub daldelorUniqueTicket_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Runs the position handler once at load so passengers and stations are filled for the
        ' first record before any navigation.
        daldelorUniqueTicket__PositonChanged()
    End Sub

    Private Sub daldelorUniqueTicket__PositonChanged() Handles MyBase._PositonChanged
        ' The list box and the PassangerList table are cleared and filled together, so the report
        ' dataset holds the same names the list shows.
        PassangerListBox.Items.Clear()
        UniqueTicketDS1.PassangerList.Rows.Clear()

        ' Utasok feltöltése
        Dim dt As DataTable = ExecuteReader("SELECT respass_Name FROM istReservationPassenger " & _
            "WHERE respass_SysActive=1 AND respass_res_TechId=" & _
            CInt(ParentTableCM.Current("uniticket_res_TechId")).ToString(), Nothing, Nothing, False, Nothing, -1)
        For Each dr As DataRow In dt.Rows
            PassangerListBox.Items.Add(dr("respass_Name"))
            Dim r As UniqueTicketDS.PassangerListRow = UniqueTicketDS1.PassangerList.NewRow
            r.pass_name = dr("respass_Name")
            UniqueTicketDS1.PassangerList.Rows.Add(r)

        Next

        ' Állomás feltéltés
        UpdateTransportStation(ParentTableCM.Current("uniticket_res_TechId"), UniqueTicketDS1.istTransportStation)
    End Sub

    Private Sub daldelorUniqueTicket__Print(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.PrintEventArg) Handles MyBase._Print
        Try

            Dim OLDER_REPORT As String = "EgyediBuszjegy"
            Dim MULTI_REPORT As String = "EgyediBuszjegy_Dupla"
            Dim TARGET_REPORT As String = ""
            ' With 3 passengers the _Dupla layout is chosen; with 10, the base layout.
            If PassangerListBox.Items.Count() <= MAX_RESPASS_COUNT Then
                TARGET_REPORT = MULTI_REPORT
            Else
                TARGET_REPORT = OLDER_REPORT
            End If

            TARGET_REPORT += ".rpt"
            Dim fPrintView As New daldelorPrintView(TARGET_REPORT, UniqueTicketDS1, "{istUniqueTicket.uniticket_UniId}=" & ParentTableCM.Current("uniticket_UniId").ToString(), Nothing, Nothing, "", Nothing, Nothing, Nothing, "", 0, 0, 0, 0)
            ' Birth hands the preview to the MDI parent and returns without closing it; Print and
            ' Export close the view in Finally even when output fails.
            Select Case e.NavigatorBTN
                Case Enums.NavigatorButtons.Birth
                    MdiParent.FormBirth(fPrintView, Me)
                    Exit Sub
                Case Enums.NavigatorButtons.Print
                    Try
                        fPrintView.Print()
                    Finally
                        fPrintView.Close()
                    End Try
                Case Enums.NavigatorButtons.Export
                    Try
                        fPrintView.Export()
                    Finally
                        fPrintView.Close()
                    End Try
            End Select

        Catch ex As CrystalDecisions.CrystalReports.Engine.FormattingException
            ' A Crystal Reports formatting failure is shown as a warning titled with the form's
            ' caption instead of propagating.
            MsgBox("Hiba! A buszjegyre nem férnek rá az adatok!", MsgBoxStyle.Exclamation, Me.Text)
        End Try
    End Sub

    ' _saved_uniid: It contains the last loaded uniticket_UniId
    Dim _saved_uniid As Integer
    ''' <summary>
    ''' dt is the station table bound to both station controls.
    ''' </summary>
    Private Sub UpdateTransportStation(ByVal res_techid As Integer, ByRef dt As DataTable)

        ' The stations are reloaded only when the current ticket has changed
        If Not ParentTableCM.Current("uniticket_UniId") = _saved_uniid Then

            ' Both controls suspend redraw while their shared source table is cleared and
            ' refilled.
            uniticket_leave_transstation_UniId.BeginUpdate()
            uniticket_return_transstation_UniId.BeginUpdate()
            dt.Rows.Clear()

            ' Loading stations
            Dim sql As String = "SELECT DISTINCT res_TechId, transstation_UniId,"
            ' The CASE yields the city alone when the station name is empty, otherwise the city, a
            ' comma and the station name.
            sql &= " CASE transstation_Name"
            sql &= "        WHEN '' THEN city_Name"
            sql &= "        ELSE city_Name + ', ' + transstation_Name"
            sql &= "    END as Name"
            sql &= " FROM istTransportStation, istCity, istTransportLine, istTransportCont, istReservationDetailCont, istReservationDetail, istReservation"
            sql &= " WHERE transstation_SysActive=1 AND "
            sql &= "    transstation_city_UniId=city_UniId AND"
            sql &= "    transstation_transline_UniId=transline_UniId AND"
            sql &= "    transcont_transline_UniId=transline_UniId AND"
            sql &= "    resdetcont_transcont_UniId=transcont_UniId AND"
            sql &= "    resdetcont_resdet_UniId=resdet_UniId AND"
            sql &= "    resdet_res_TechId=res_TechId AND"
            sql &= "    res_SysActive=1 AND"
            sql &= "    resdet_SysActive=1 AND"
            sql &= "    res_TechId = " & res_techid.ToString()

            ExecuteReader(sql, Nothing, dt, False, Nothing, -1)
            ' A placeholder row with 0 in the first column is appended after the query results.
            Dim dr As DataRow = dt.NewRow
            dr(0) = 0
            dr(1) = "--- Üres ---"
            dt.Rows.Add(dr)

            ' AcceptChanges marks the loaded rows unchanged, and Refresh redisplays the current
            ' parent row so the controls show the new entries.
            dt.AcceptChanges()
            ParentTableCM.Refresh()
            uniticket_leave_transstation_UniId.EndUpdate()
            uniticket_return_transstation_UniId.EndUpdate()

            ' The id is stored only after a complete load, so if the load throws, the next
            ' position change retries it.
            _saved_uniid = ParentTableCM.Current("uniticket_UniId")
        End If

    End Sub


End Class
