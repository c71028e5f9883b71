' A data-entry form for cash statements that belong to one pair of cash-in and cash-out register
' ids, given to the constructor and reused by every handler. On initialisation it fills the
' adapter's select parameters and row filter from that pair, sets the title from the cash-in
' register's name, and loads active offices and users into lookup tables. New rows are stamped
' with the same pair, the server time, the current user and the office. After a save, an error
' code from the insert command decides whether the save stands. Printing loads the report view
' rows and marks the statement printed through a callback.
Imports CaltaVik

Public Class daldelorCashStatement
    Inherits CaltaVik.DataForm

    ''' <summary>
    ''' Kept for the form's lifetime; the init, add-new and print handlers all read this pair rather
    ''' than re-querying it.
    ''' </summary>
    Private _CashRegisterCashIn_UniId As Integer
    Private _CashRegisterCashOut_UniId As Integer

    Public Sub New(ByVal CashRegisterCashIn_UniId As Integer, ByVal CashRegisterCashOut_UniId As Integer)
        MyBase.New()

        ' Both ids are stored before InitializeComponent, so they are set before the form's other
        ' handlers use them.
        _CashRegisterCashIn_UniId = CashRegisterCashIn_UniId
        _CashRegisterCashOut_UniId = CashRegisterCashOut_UniId

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub daldelorCashStatement__InitializeDataForm() Handles MyBase._InitializeDataForm
        ' The title shows only the cash-in register's name, read with a scalar query on the form's
        ' connection.
        Me.Text = "Pénztárjelentés - " & Globals.ExecuteScalar("SELECT cashreg_Name FROM istCashRegister WHERE cashreg_UniId=" & _CashRegisterCashIn_UniId.ToString, Connection, False).ToString
        Me.CashStatementDA.SelectCommand.Parameters("@cashstat_cashregcashin_UniId").Value = _CashRegisterCashIn_UniId
        Me.CashStatementDA.SelectCommand.Parameters("@cashstat_cashregcashout_UniId").Value = _CashRegisterCashOut_UniId
        AddAssistantView("SELECT office_TechId, office_Name FROM istOffice WHERE office_SysActive = 1 ORDER BY office_Name", CashStatementDS.istOffice, "", -1)
        AddAssistantView("SELECT user_TechId, user_Name FROM istUser WHERE user_SysActive = 1 ORDER BY user_Name", CashStatementDS.istUser, "", -1)
        ' The row filter repeats the same register pair as the select parameters above, with
        ' cashstat_Number passed as well.
        Me.SetParentDataSource(Me.CashStatementDA, "cashstat_Number", "cashstat_cashregcashin_UniId=" & _CashRegisterCashIn_UniId.ToString & " AND cashstat_cashregcashout_UniId=" & _CashRegisterCashOut_UniId.ToString)

        SetNaviButtons(True, True, False, False, True, True, True)
        SetPageing(10)
    End Sub

    Private Sub daldelorCashStatement__AddNew() Handles MyBase._AddNew
        Me.ParentTableCM.Current("cashstat_cashregcashin_UniId") = _CashRegisterCashIn_UniId
        Me.ParentTableCM.Current("cashstat_cashregcashout_UniId") = _CashRegisterCashOut_UniId
        ' The registration date comes from the database server's clock through GETDATE, not from
        ' the client's clock.
        Me.ParentTableCM.Current("cashstat_RegDate") = CDate(Globals.ExecuteScalar("SELECT GETDATE()", Connection, False))
        ' The current user and office come from the MDI parent, so the form must be opened as its
        ' child.
        Me.ParentTableCM.Current("cashstat_User_TechId") = Me.MdiParent.User_View.TechId
        Me.ParentTableCM.Current("cashstat_Office_TechId") = Me.MdiParent.OfficeTechID_Client
        ParentTableCM.Refresh()
    End Sub

    Private Sub daldelorCashStatement__Saved(ByVal Sender As System.Object, ByVal e As CaltaVik.EventArgs.SaveEventArg) Handles MyBase._Saved
        Dim rawAffectedRows() As DataRow

        ' Code 0 only shows an information message. Codes 1 to 7 each show their own stored
        ' message and cancel the save, and code 1 also moves to the previous record. Any other
        ' value shows nothing and does not cancel.
        Select Case Me.CashStatementDA.InsertCommand.Parameters("@ErrorCode").Value
            Case 0
                MsgBox(Globals.GetMessage(36), MsgBoxStyle.Information, "Üzenet")
            Case 1
                MsgBox(Globals.GetMessage(37), MsgBoxStyle.Exclamation, "Hiba")
                Me._Move(Enums.NavigatorButtons.Pervious)
                e.Cancel = True
            Case 2
                MsgBox(Globals.GetMessage(38), MsgBoxStyle.Exclamation, "Hiba")
                e.Cancel = True
            Case 3
                MsgBox(Globals.GetMessage(39), MsgBoxStyle.Exclamation, "Hiba")
                e.Cancel = True
            Case 4
                MsgBox(Globals.GetMessage(40), MsgBoxStyle.Exclamation, "Hiba")
                e.Cancel = True
            Case 5
                MsgBox(Globals.GetMessage(311), MsgBoxStyle.Exclamation, "Hiba")
                e.Cancel = True
            Case 6
                MsgBox(Globals.GetMessage(312), MsgBoxStyle.Exclamation, "Hiba")
                e.Cancel = True
            Case 7
                MsgBox(Globals.GetMessage(313), MsgBoxStyle.Exclamation, "Hiba")
                e.Cancel = True
        End Select

        ' If at least one row still has no number, the table's last row is removed once, whatever
        ' the error code was.
        rawAffectedRows = Me.CashStatementDS.Tables("istCashStatement").Select("cashstat_Number IS NULL")
        If rawAffectedRows.Length > 0 Then Me.CashStatementDS.Tables("istCashStatement").Rows.RemoveAt(Me.CashStatementDS.Tables("istCashStatement").Rows.Count - 1)
    End Sub

    Private Sub daldelorCashStatement__FormStateChanged(ByVal Sender As System.Object, ByVal e As CaltaVik.EventArgs.FormStateChangedEventArg) Handles MyBase._FormStateChanged
        ' In insert mode, focus moves to the number field.
        If e.FormState = Enums.FormStates.Insert Then Me.c_cashstat_Number.Focus()
    End Sub

    Private Sub daldelorCashStatement__Print(ByVal Sender As System.Object, ByVal e As CaltaVik.EventArgs.PrintEventArg) Handles MyBase._Print
        Dim rawTables() As String = {"Nyitoegyenleg"}
        Dim rawRelations(0) As String

        Dim rawPrintForm As CaltaVik.daldelorPrintView

        ' Rows from an earlier print are cleared so the view holds only the current statement.
        Me.CashStatementDS.isvCashStatement.Rows.Clear()
        ' The stored procedure takes the current statement id and both register ids, and its
        ' scalar result is passed to the print view as the relation entry that goes with the
        ' listed table name.
        rawRelations(0) = CaltaVik.Globals.ExecuteScalar("EXEC istGetLastCashStatement " & Me.ParentTableCM.Current("cashstat_UniId").ToString & "," & Me.ParentTableCM.Current("cashstat_cashregcashin_UniId").ToString & "," & Me.ParentTableCM.Current("cashstat_cashregcashout_UniId").ToString, CType(Nothing, System.Data.SqlClient.SqlConnection), False)
        CaltaVik.Globals.ExecuteReader("SELECT * FROM isvCashStatement WHERE cashstat_UniId=" & Me.ParentTableCM.Current("cashstat_UniId").ToString, CType(Nothing, System.Data.SqlClient.SqlConnection), Me.CashStatementDS.isvCashStatement, False, Nothing, -1)

        ' The print view receives an UPDATE that sets the printed flag on the database row, and
        ' SetPrinted mirrors that flag in the bound row.
        rawPrintForm = New CaltaVik.daldelorPrintView("Penztarjelentes.rpt", Me.CashStatementDS, "", rawTables, rawRelations, "UPDATE istCashStatement SET cashstat_Printed=1 WHERE cashstat_UniId=" & Me.ParentTableCM.Current("cashstat_UniId").ToString, Nothing, Nothing, Nothing, "", 0, 0, 0, 0)
        rawPrintForm.RefreshAfterPrint = AddressOf SetPrinted

        ' Print opens the preview as a child window, while Print2 and Export act at once and then
        ' close the view. Any other button builds the view but never shows it.
        Select Case e.NavigatorBTN
            Case CaltaVik.Enums.NavigatorButtons.Print
                Me.MdiParent.FormBirth(rawPrintForm, Me)

            Case CaltaVik.Enums.NavigatorButtons.Print2
                rawPrintForm.Print()
                rawPrintForm.Close()

            Case CaltaVik.Enums.NavigatorButtons.Export
                rawPrintForm.Export()
                rawPrintForm.Close()
        End Select

    End Sub

    Private Sub SetPrinted()
        ' The bound row is only changed and refreshed when the flag is not already set, so
        ' printing again leaves it as it is.
        If Not Me.ParentTableCM.Current("cashstat_Printed") Then
            Me.ParentTableCM.Current("cashstat_Printed") = 1
            Me.ParentTableCM.Refresh()
        End If
    End Sub

End Class
