' Shows cash-flow totals up to a chosen date, sums them into a single summary figure, and prints
' or exports them through a report view. On load, one settings row is created, the date defaults
' to now, and the date is bound as the query parameter before the first fill. Refresh repeats the
' same parameter, fill and summary steps. Printing first commits pending edits so the report gets
' current values.
Imports CaltaVik
Imports CaltaVik.Enums
Imports CaltaVik.EventArgs

Public Class daldelorCashFlow

	Public Sub New()
		MyBase.New()

		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub

	Private Sub daldelorCashFlow_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
		' The print handler reads Rows(0) of this table, so this row must exist before any print
		' request.
		InitCashFlowSettingsTable()
		deTo.Value = Now
		' The select command filters by @dateTo, so the date must be set before Fill runs.
		SetSqlParameters()
		SetParentDataSource(CashFlowDA, "", "")
		CashFlowDA.Fill(Me.CashFlowDS.CashFlow)
		SetNaviButtons(False, False, False, False, False, True, True)
		FormState = FormStates.Search

		CalculateSummary()
	End Sub

	Private Sub btRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btRefresh.Click
		Me.CashFlowDS.CashFlow.Clear()
		' Processing pending messages lets the emptied grid repaint before the query blocks the
		' interface.
		System.Windows.Forms.Application.DoEvents()

		Me.Cursor = Cursors.WaitCursor
		sb.Panels(0).Text = "Számolás folyamatban..."

		SetSqlParameters()
		CashFlowDA.Fill(Me.CashFlowDS.CashFlow)
		CalculateSummary()
		sb.Panels(0).Text = "Számolás befejeződött."
		Me.Cursor = Cursors.Default
	End Sub

	Private Sub daldelorCashFlow__Print(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.PrintEventArg) Handles MyBase._Print
		Me.CashFlowDS.istCashFlowSettings.Rows(0).EndEdit()
		Print(e)
	End Sub

	Private Sub InitCashFlowSettingsTable()
		Dim r As CashFlowDS.istCashFlowSettingsRow = Me.CashFlowDS.istCashFlowSettings.NewistCashFlowSettingsRow()
		Me.CashFlowDS.istCashFlowSettings.AddistCashFlowSettingsRow(r)
		Me.CashFlowDS.istCashFlowSettings.AcceptChanges()
	End Sub

	Private Sub CalculateSummary()
		' Only the first row is summed; an empty result leaves no summary to compute.
		If Me.CashFlowDS.CashFlow.Rows.Count > 0 Then
			Dim cr As CashFlowDS.CashFlowRow = CType(Me.CashFlowDS.CashFlow.Rows(0), CashFlowDS.CashFlowRow)
			cr.Summary = cr.BelfoldiVevoiSzamla + cr.KulfoldiVevoiSzamla + cr.Elolegszamla + cr.FizetesBekero + cr.BelfoldiSzallitoiSzamla + cr.KulfoldiSzallitoiSzamla + cr.Penztar + cr.Bank + cr.Penzugyielszamolas
		End If
	End Sub

	Private Sub SetSqlParameters()
		CashFlowDA.SelectCommand.Parameters("@dateTo").Value = deTo.Value
	End Sub

	Private Sub Print(ByVal e As CaltaVik.EventArgs.PrintEventArg)
		Me.BindingContext(CashFlowSettingsView).EndCurrentEdit()
		Dim PV As New daldelorPrintView("CashFlowKimutatas.rpt", CashFlowDS, "", New String() {"Verzio"}, New String() {"", Nothing}, "", Nothing, Nothing, Nothing, "", 0, 0, 0, 0)
		' A preview hands the view to the parent form and keeps it open, while print and export
		' close it once they finish.
		Select Case e.NavigatorBTN
			Case NavigatorButtons.PrintPreview
				Me.MdiParent.FormBirth(PV, Me)

			Case NavigatorButtons.Print
				PV.Print()
				PV.Close()

			Case NavigatorButtons.Export
				PV.Export()
				PV.Close()
		End Select
	End Sub
End Class
