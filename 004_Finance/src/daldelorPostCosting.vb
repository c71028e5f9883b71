' Collects filter settings for a post-costing report, runs a stored procedure that fills the
' result table in the database, reads that table back and opens a print view over it. Load fills
' the program-type and program lookups, each with a zero-id placeholder row that means no filter,
' then builds the filter-type table and sets the premium checkbox state. Picking a program type
' narrows the program list through a row filter on a shared view, and Mehet keeps those handlers
' idle until Load has bound both lists. The OK handler turns the current selections into both the
' procedure call and a readable condition text that is passed to the report.
Imports System.Data.SqlClient
Imports CaltaVik
Imports C1.Win.C1List

Public Class daldelorPostCosting
	Inherits CaltaVik.DataForm

	''' <summary>
	''' Typed dataset shared by Load, the OK handler and InitFilterType; it holds the lookup tables,
	''' the runtime FilterType table and the result tables handed to the report.
	''' </summary>
	Private PostCostingDS As New PostCostingDS
    Private ProgramView As New DataView()
	Private CountryView As New DataView()
	Private RegionView As New DataView()
	''' <summary>
	''' Stays False while Load binds the lists, because setting DataSource and SelectedValue raises
	''' SelectedValueChanged before both lists are ready.
	''' </summary>
	Private Mehet As Boolean = False

	Private Sub daldelorPostCosting__InitializeDataForm() Handles Me._InitializeDataForm
        SetNaviButtons(False, False, False, False, False, False, True)
	End Sub


	Private Sub daldelorPostCosting_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

		'Dátum beállítások
		If ReportDate1 > DateSerial(1899, 1, 1) Then
			Me.DateFrom.Value = ReportDate1
		Else
			Me.DateFrom.Value = Now
		End If
		If ReportDate2 > DateSerial(1899, 1, 1) Then
			Me.DateTo.Value = ReportDate2
		Else
			Me.DateTo.Value = Now
		End If

		'Progtype_UniId adatok beállítása
		ExecuteReader("SELECT progtype_UniId, progtype_Name FROM istProgramType WHERE progtype_UniId IN (SELECT prog_progtype_UniId FROM istProgram, istReservation WHERE res_program_UniId=prog_UniId) ORDER BY progtype_Name", Nothing, PostCostingDS.istProgramType, False, Nothing, -1)
		' The placeholder row gets id 0, which the OK handler skips through its SelectedValue > 0
		' checks, so choosing it means no program-type condition.
		Dim programType As PostCostingDS.istProgramTypeRow = PostCostingDS.istProgramType.NewRow
		programType.progtype_Name = "-- üres --"
		programType.progtype_UniId = 0
		PostCostingDS.istProgramType.AddistProgramTypeRow(programType)
		Me.progtype_UniId.DataSource = PostCostingDS.istProgramType
		Me.progtype_UniId.DisplayMember = "progtype_Name"
		Me.progtype_UniId.ValueMember = "progtype_UniId"
		Me.progtype_UniId.SelectedValue = 0

		'3 Változós kereső a Program_Uniid-üz
		ExecuteReader("SELECT DISTINCT prog_UniId, prog_Name, prog_progtype_UniId FROM istProgram, istReservation, istProgramType WHERE progtype_UniId=prog_progtype_UniId AND res_program_UniId=prog_UniId ORDER BY prog_Name", Nothing, PostCostingDS.istProgram, False, Nothing, -1)
		Dim program As PostCostingDS.istProgramRow = PostCostingDS.istProgram.NewRow
		program.prog_Name = "-- üres --"
		program.prog_UniId = 0
		' Giving the placeholder program type 0 keeps it visible under the filter
		' "prog_progtype_UniId=0 OR ...", so the list can always be reset to no program.
		program.prog_progtype_UniId = 0
		PostCostingDS.istProgram.AddistProgramRow(program)
		' The combo is bound to the table's DefaultView so that the program-type handler can
		' filter it by setting RowFilter.
		ProgramView = PostCostingDS.istProgram.DefaultView
		Me.prog_UniId.DataSource = ProgramView
		Me.prog_UniId.DisplayMember = "prog_Name"
		Me.prog_UniId.ValueMember = "prog_UniId"
		Me.prog_UniId.SelectedValue = 0

		Mehet = True
		' InitFilterType adds a table by name, so it may run only once per dataset; a second Add
		' with the same name throws.
		InitFilterType()

		ErrorProvider.SetError(OKBTN, "")

		SetControlsState()
	End Sub

	Private Sub OKBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKBTN.Click

		Me.OKBTN.Enabled = False
		Me.sb.Panels(0).Text = "Feldolgozás folyamatban..."
		Me.Cursor = Cursors.WaitCursor

		'Feltételek összeállítását ebben a Stringben tesszük meg.
		Dim ParameterNames As String() = {"Feltetel", "Date1", "Date2", "Verzio", "Type"}
		Dim ParameterValues As String() = {"", "", "", "", ""}

		Dim SPType As String
		' ParameterValues(0) collects one line per active condition, separated by carriage
		' returns, and the report prints it as the condition text.
		ParameterValues(0) = "Feltételek:" & ControlChars.Cr

		If Me.Package.Checked Then
			SPType = "1"
			ParameterValues(0) += "Csomag"
		ElseIf Me.NonPackage.Checked Then
			SPType = "2"
			ParameterValues(0) += "Nem csomag"
		Else
			SPType = "3"
			ParameterValues(0) += "Csomag és nem csomag"
		End If

		If Me.progtype_UniId.SelectedValue > 0 Then
			ParameterValues(0) += ControlChars.Cr & "Program típus: " & progtype_UniId.Text
		End If

		If Me.prog_UniId.SelectedValue > 0 Then
			ParameterValues(0) += ControlChars.Cr & "Program: " & prog_UniId.Text
		End If

		Dim premium As String
		If cbPremium.Checked Then
			premium = "1"
			ParameterValues(0) += ControlChars.Cr & "Beérkező jutalékszámlákat tartalmazza "
		Else
			premium = "0"
		End If

		If cbPositionNumber.Text <> "" Then
			ParameterValues(0) += ControlChars.Cr & "Pozíciószám: " & cbPositionNumber.Text
		End If

		ParameterValues(1) = CType(Me.DateFrom.Value, String)
		ParameterValues(2) = CType(Me.DateTo.Value, String)
		ParameterValues(3) = VersionInReport
		ParameterValues(4) = SPType

		' GetEuType is called while this string is built and appends its EU line to
		' ParameterValues(0) through the shared array, so that line comes last in the condition
		' text. Dates are written as month/day/year literals; for example, 5 March 2021 becomes
		' '3/5/2021'.
		Dim commandText As String = "EXEC istPostCostingSP_Insert @Type=" & SPType _
		 & ",@EUType=" & GetEuType(ParameterValues) & ",@Premium=" & premium & "," _
		 & "@DateFrom='" & Me.DateFrom.Value.Month.ToString & "/" & _
		 Me.DateFrom.Value.Day.ToString & "/" & _
		 Me.DateFrom.Value.Year.ToString & "'," _
		 & "@DateTo='" & Me.DateTo.Value.Month.ToString & "/" & _
		 Me.DateTo.Value.Day.ToString & "/" & _
		 Me.DateTo.Value.Year.ToString & "'," _
		 & "@progtype_UniId=" & Me.progtype_UniId.SelectedValue.ToString & "," _
		 & "@prog_UniId=" & Me.prog_UniId.SelectedValue.ToString & "," _
		 & "@country_UniId=" & "0" & "," _
		 & "@region_UniId=" & "0" _
		 & ",@PositionNumber=@PositionNumber" _
		 & ",@FilterType='" & Me.cbFilterType.SelectedItem("filtertype_Name") & "'"
		If Connection.State = ConnectionState.Closed Then
			Connection.Open()
		End If
		Dim sqlCommand As New SqlCommand(commandText, Connection)
		' GetPositionNumber returns Nothing for a filter-type id it does not handle, and the
		' appended empty string turns that into an empty parameter value.
		sqlCommand.Parameters.AddWithValue("@PositionNumber", GetPositionNumber() & "")
		' A timeout of 0 makes the command wait for the procedure without limit.
		sqlCommand.CommandTimeout = 0
		sqlCommand.ExecuteNonQuery()

		' The tables are cleared before the reload, so pressing OK again does not add a second
		' copy of the earlier rows.
		PostCostingDS.istUser.Clear()
		PostCostingDS.istCurrency.Clear()
		PostCostingDS.istPostCosting.Clear()
		ExecuteReader("SELECT user_TechId, user_Name FROM istUser WHERE user_sysactive=1", Nothing, PostCostingDS.istUser, False, Nothing, -1)
		ExecuteReader("SELECT curr_UniId, curr_Name FROM istCurrency", Nothing, PostCostingDS.istCurrency, False, Nothing, -1)
		' The result rows come from istPostCosting, which the stored procedure filled above.
		ExecuteReader("SELECT * FROM istPostCosting", Nothing, PostCostingDS.istPostCosting, False, Nothing, -1)

		If PostCostingDS.istPostCosting.Rows.Count <= 0 Then
			ErrorProvider.SetError(OKBTN, "Az utókalkuláció nem tartalmaz adatot!")
		Else
			ErrorProvider.SetError(OKBTN, "")

			Dim PrintIt As New CaltaVik.daldelorPrintView _
			 ("Utokalkulacio.rpt", PostCostingDS, "", _
			 ParameterNames, ParameterValues, _
			 "", Nothing, Nothing, Nothing, "Utokalkulacio", 0, 0, 0, 0)
			' The MdiParent is called late-bound through CObj, so FormBirth is only looked up at
			' run time.
			CObj(Me.MdiParent).FormBirth(PrintIt, Me)
		End If

		Me.sb.Panels(0).Text = "Feldolgozás befejeződött..."
		Me.Cursor = Cursors.Arrow
		Me.OKBTN.Enabled = True

	End Sub

	Private Sub progtype_UniId_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles progtype_UniId.SelectedValueChanged
		If Mehet Then
			Select Case progtype_UniId.SelectedValue
				Case 0
                    ProgramView.RowFilter = ""
					CountryView.RowFilter = ""
					RegionView.RowFilter = ""
				Case Else
					' The view keeps the placeholder row and the programs of the chosen type; for
					' type 7 the filter is "prog_progtype_UniId=0 OR prog_progtype_UniId=7".
					ProgramView.RowFilter = "prog_progtype_UniId=0 OR prog_progtype_UniId=" & Me.progtype_UniId.SelectedValue.ToString
					CountryView.RowFilter = "progtype_UniId=0 OR progtype_UniId=" & Me.progtype_UniId.SelectedValue.ToString
					RegionView.RowFilter = "progtype_UniId=0 OR progtype_UniId=" & Me.progtype_UniId.SelectedValue.ToString
			End Select
			' Resetting the program to the placeholder raises prog_UniId_SelectedValueChanged,
			' which in turn clears the country and region filters.
			Me.prog_UniId.SelectedValue = 0
		End If
	End Sub

	Private Sub prog_UniId_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles prog_UniId.SelectedValueChanged
		If Mehet Then
			Select Case Me.prog_UniId.SelectedValue
				Case 0
					CountryView.RowFilter = ""
					RegionView.RowFilter = ""
				Case Else
                    CountryView.RowFilter = "prog_UniId=0 OR " & _
					 "prog_UniId=" & Me.prog_UniId.SelectedValue.ToString
                    RegionView.RowFilter = "prog_UniId=0 OR prog_UniId=" & Me.prog_UniId.SelectedValue.ToString
			End Select
		End If
	End Sub

	''' <summary>
	''' The ids come from AutoIncrement, which starts at 0 with step 1, so "=" gets 0, "~" gets 1
	''' and "#" gets 2, the values that GetPositionNumber checks.
	''' </summary>
	Private Sub InitFilterType()
		PostCostingDS.Tables.Add("FilterType")
		PostCostingDS.Tables("FilterType").Columns.Add("filtertype_UniId", System.Type.GetType("System.Int16"))
		PostCostingDS.Tables("FilterType").Columns.Add("filtertype_Name", System.Type.GetType("System.String"))
		PostCostingDS.Tables("FilterType").Columns("filtertype_UniId").AutoIncrement = True


		Dim dr As DataRow = PostCostingDS.Tables("FilterType").NewRow()
		dr.Item("filtertype_Name") = "="
		PostCostingDS.Tables("FilterType").Rows.Add(dr)

		dr = PostCostingDS.Tables("FilterType").NewRow()
		dr.Item("filtertype_Name") = "~"
		PostCostingDS.Tables("FilterType").Rows.Add(dr)

		dr = PostCostingDS.Tables("FilterType").NewRow()
		dr.Item("filtertype_Name") = "#"
		PostCostingDS.Tables("FilterType").Rows.Add(dr)

		Me.cbFilterType.DataSource = PostCostingDS.Tables("FilterType")
		Me.cbFilterType.DisplayMember = "filtertype_Name"
		Me.cbFilterType.ValueMember = "filtertype_UniId"
	End Sub
	''' <summary>
	''' It builds the position-number value for the filter type: id 0 passes the text unchanged, id
	''' 1 wraps it as "%text%" (so "12" becomes "%12%"), and id 2 sends an empty string.
	''' </summary>
	Private Function GetPositionNumber()
		Select Case cbFilterType.SelectedValue
			Case 0
				Return cbPositionNumber.Text
			Case 1
				Return "%" & cbPositionNumber.Text & "%"
			Case 2
				Return ""
		End Select
	End Function
	''' <summary>
	''' It returns the EU code for the stored procedure, 1 for EU, 2 for non-EU and 3 for both, and
	''' appends the matching line to the first element of the caller's array.
	''' </summary>
	Private Function GetEuType(ByVal parameterValues As String()) As String
		If Me.EU.Checked Then
			parameterValues(0) += ControlChars.Cr & "EU-s "
			Return "1"
		ElseIf Me.NonEU.Checked Then
			parameterValues(0) += ControlChars.Cr & "Nem EU-s "
			Return "2"
		Else
			parameterValues(0) += ControlChars.Cr & "EU-s és nem EU-s "
			Return "3"
		End If
	End Function

	Private Sub SetControlsState()
		If Me.Package.Checked AndAlso Me.EU.Checked Then
			Me.cbPremium.Enabled = True
		ElseIf Me.Package.Checked AndAlso Me.NonEU.Checked Then
			Me.cbPremium.Enabled = False
			Me.cbPremium.Checked = True
		ElseIf Me.Package.Checked AndAlso Me.EUAndNonEU.Checked Then
			Me.cbPremium.Enabled = True
		ElseIf Me.NonPackage.Checked AndAlso Me.EU.Checked Then
			Me.cbPremium.Enabled = False
			Me.cbPremium.Checked = True
		ElseIf Me.NonPackage.Checked AndAlso Me.NonEU.Checked Then
			Me.cbPremium.Enabled = False
			Me.cbPremium.Checked = True
		ElseIf Me.NonPackage.Checked AndAlso Me.EUAndNonEU.Checked Then
			Me.cbPremium.Enabled = False
			Me.cbPremium.Checked = True
		ElseIf Me.PackageAndNonPackage.Checked AndAlso Me.EU.Checked Then
			Me.cbPremium.Enabled = True
		ElseIf Me.PackageAndNonPackage.Checked AndAlso Me.NonEU.Checked Then
			Me.cbPremium.Enabled = False
			Me.cbPremium.Checked = True
		ElseIf Me.PackageAndNonPackage.Checked AndAlso Me.NonEU.Checked Then
			Me.cbPremium.Enabled = True
		End If
	End Sub

	''' <summary>
	''' Each of the six radio handlers reruns SetControlsState, because the premium rule depends on
	''' the package choice and the EU choice together.
	''' </summary>
	Private Sub Package_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Package.CheckedChanged
		SetControlsState()
	End Sub

	Private Sub NonPackage_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NonPackage.CheckedChanged
		SetControlsState()
	End Sub

	Private Sub PackageAndNonPackage_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PackageAndNonPackage.CheckedChanged
		SetControlsState()
	End Sub

	Private Sub EU_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EU.CheckedChanged
		SetControlsState()
	End Sub

	Private Sub NonEU_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NonEU.CheckedChanged
		SetControlsState()
	End Sub

	Private Sub EUAndNonEU_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EUAndNonEU.CheckedChanged
		SetControlsState()
	End Sub
End Class
