' Records stock moves for one office and shows how much of each stock the office holds after the
' move. The base form raises _InitializeDataForm first, which loads the lookup tables and the
' holdings query. Load then sets Loaded and calls SetFields, which reads the selected stock's
' price and current amount into StockOwnAmount. Amount and move type changes work out the
' resulting holding from that baseline. _Save runs the insert procedure and records
' VanIlyenRekord, which _Saved then uses to clean up the local holdings table.
Imports CaltaVik

Public Class daldelorStockOwn
    Inherits CaltaVik.DataForm


    ''' <summary>
    ''' SetFields does nothing until Load sets this, so selection events raised during
    ''' InitializeComponent and data binding are ignored.
    ''' </summary>
    Private Loaded As Boolean = False
    ''' <summary>
    ''' Holding of the selected stock when SetFields last ran; every recalculation of
    ''' stockown_amount starts from this value, not from the control.
    ''' </summary>
    Private StockOwnAmount As Short

    ''' <summary>
    ''' Set in _Save and read in _Saved, so it carries across the save to say whether a holding row
    ''' for the stock existed beforehand.
    ''' </summary>
    Private VanIlyenRekord As Boolean = False

    Public Sub New()

        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Public Sub New(ByVal FormType As CaltaVik.Enums.FormTypes)

        MyBase.New(0, FormType)

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call

        Me.StockMoveGB.Visible = True

        ' The move type list starts disabled, so it cannot be chosen from the list in this form.
        Me.n_stockmove_stockmovetype_id.Enabled = False

    End Sub


    Private Sub daldelorStockOwn__InitializeDataForm() Handles MyBase._InitializeDataForm

        '-- NaviButtons Init
        If Me.FormType <> CaltaVik.Enums.FormTypes.Delete Then
            ' A delete form passes False for the second button flag, where other form types pass
            ' True.
            Me.SetNaviButtons(True, True, False, False, False, False, True)
        Else
            Me.SetNaviButtons(True, False, False, False, False, False, True)
        End If

        ' SetFields, the amount check and _Save index Select(...)(0) on these tables, so a
        ' selected id with no matching row raises an exception.
        Me.AddAssistantView("SELECT * FROM istStock WHERE stock_SysActive=1 ORDER BY stock_Name", Me.StockDS.istStock, "", -1)
        Me.AddAssistantView("SELECT office_TechId, office_Name FROM istOffice WHERE office_SysActive=1 ORDER BY office_Name", Me.StockDS.istOffice, "", -1)
        Me.AddAssistantView("SELECT stockmovetype_UniId, stockmovetype_Name,stockmovetype_Sign FROM istStockMoveType WHERE stockmovetype_SysActive=1 ORDER BY stockmovetype_Name", Me.StockDS.istStockMoveType, "", -1)
        Me.SetParentDataSource(Me.StockOwnDA, "", "")
        ' The holdings query is limited to the office returned by OfficeTechId_View.
        Me.StockOwnDA.SelectCommand.Parameters("@office_TechId").Value = Me.MdiParent.OfficeTechId_View()

    End Sub

    Private Sub daldelorStockOwn_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Loaded = True
        SetFields()

        ' With no active stock there is nothing to move, so adding is switched off.
        If Me.StockDS.istStock.Rows.Count = 0 Then
            Me.MdiParent.AddNew_Command.Enabled = False
            MsgBox(GetMessage(288), MsgBoxStyle.Exclamation, "Hiba")
        End If

        If Me.FormType = CaltaVik.Enums.FormTypes.Delete Then
            ' Each holding row's move type column is set to 4 and then accepted, so the rows do
            ' not count as pending edits.
            For i As Integer = 0 To Me.StockDS.istStockOwn.Rows.Count - 1
                Me.StockDS.istStockOwn.Rows(i).Item("stockmove_stockmovetype_UniId") = 4
            Next
            Me.StockDS.istStockOwn.AcceptChanges()
            Me.ParentTableCM.Refresh()
        End If

    End Sub


    Private Sub daldelorStockOwn__AddNew() Handles MyBase._AddNew
        ' A new move is for the client office and defaults to the first stock by name. SetFields
        ' then loads its price and holding.
        Me.ParentTableCM.Current("stockown_office_TechId") = MdiParent.OfficeTechID_Client
        Me.StockMoveGB.Visible = True

        If Me.StockDS.istStock.Rows.Count > 0 Then
            Me.ParentTableCM.Current("stockown_stock_TechId") = Me.StockDS.istStock.Rows(0).Item("stock_TechId")
        End If

        Me.ParentTableCM.Refresh()
        SetFields()
    End Sub

    Private Sub n_stockown_stock_id_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles n_stockown_stock_id.SelectedValueChanged
        SetFields()
    End Sub

    Private Sub SetFields()

        ' Skipped before Load or when no stock is selected.
        If Loaded AndAlso Not Me.n_stockown_stock_id.SelectedValue Is Nothing Then

            Me.n_stock_price.Text = Me.StockDS.istStock.Select("stock_TechId=" & Me.n_stockown_stock_id.SelectedValue.ToString)(0).Item("stock_Price").ToString

            ' For example, if stock 12 has a holding row with amount 5, the box and StockOwnAmount
            ' both become 5. With no row, both become 0.
            If Me.StockDS.istStockOwn.Select("stockown_stock_TechId=" & Me.n_stockown_stock_id.SelectedValue.ToString).Length > 0 Then
                Me.stockown_amount.Value = Me.StockDS.istStockOwn.Select("stockown_stock_TechId=" & Me.n_stockown_stock_id.SelectedValue.ToString)(0).Item("stockown_Amount")
            Else
                Me.stockown_amount.Value = 0
            End If

            Me.StockOwnAmount = Me.stockown_amount.Value
        End If

    End Sub

    Private Sub daldelorStockOwn__FormStateChanged(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.FormStateChangedEventArg) Handles MyBase._FormStateChanged
        ' When the state returns to None, the move group is hidden, except on a delete form.
        If CaltaVik.Enums.FormTypes.Delete <> Me.FormType Then
            If e.FormState = CaltaVik.Enums.FormStates.None Then
                Me.StockMoveGB.Visible = False
            End If
        End If

    End Sub

    Private Sub stockmove_amount_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles stockmove_Amount.ValueChanged
        ' Only the user's changes count, so resets made in code skip this: the box has the focus, or a new move is being
        ' entered, where the code only resets it to 0 (Mono: a click on its arrows does not focus it, as Windows does).
        If Me.stockmove_Amount.Focused OrElse Me.FormState = CaltaVik.Enums.FormStates.AddNew Then
            ' The remaining quantity is the baseline plus the move type's sign times the amount,
            ' and it must stay at or above zero. For example, with 5 in stock, a sign of -1 and an
            ' amount of 6, the result is -1, so the new amount is refused.
            If Me.StockOwnAmount + (Me.StockDS.istStockMoveType.Select("stockmovetype_UniId=" & Me.n_stockmove_stockmovetype_id.SelectedValue.ToString)(0).Item("stockmovetype_Sign") * Me.stockmove_Amount.Value) >= 0 Then
                Me.stockown_amount.Value = Me.StockOwnAmount + (Me.StockDS.istStockMoveType.Select("stockmovetype_UniId=" & Me.n_stockmove_stockmovetype_id.SelectedValue.ToString)(0).Item("stockmovetype_Sign") * Me.stockmove_Amount.Value)
            Else
                ' The decrement raises ValueChanged again, so the amount steps down until it
                ' passes. In the 5, -1, 6 case it stops at 5, giving a holding of 0.
                Me.stockmove_Amount.Value -= 1
            End If
        End If

    End Sub

    Private Sub daldelorStockOwn__PositonChanged() Handles MyBase._PositonChanged
        ' A new record needs a new baseline. On a delete form, RejectChanges drops every dataset
        ' edit since the last AcceptChanges, but the accepted 4 values stay.
        SetFields()
        If CaltaVik.Enums.FormTypes.Delete = Me.FormType Then
            Me.StockDS.RejectChanges()
        End If

    End Sub

    Private Sub n_stockmove_stockmovetype_id_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles n_stockmove_stockmovetype_id.SelectedValueChanged
        ' The sign may change with the move type, so the holding goes back to its baseline and the
        ' amount is cleared.
        If FormState = Enums.FormStates.AddNew Then
            Me.stockown_amount.Value = Me.StockOwnAmount
            Me.stockmove_Amount.Value = 0
        End If
    End Sub

    Private Sub daldelorStockOwn__Save(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.SaveEventArg) Handles MyBase._Save
        ' A zero move is refused, and setting e.Cancel stops the save.
        If Me.stockmove_Amount.Value = 0 Then
            Me.ErrorProvider.SetError(Me.stockmove_Amount, GetMessage(289))
            e.Cancel = True
            Exit Sub
        End If

        ' This must be checked before the procedure runs, because _Saved needs to know whether an
        ' old row existed.
        If Me.StockDS.istStockOwn.Select("stockown_stock_TechId=" & Me.n_stockown_stock_id.SelectedValue.ToString).Length > 0 Then
            VanIlyenRekord = True
        Else
            VanIlyenRekord = False
        End If

        ' The stock is sent by its UniId, looked up from the selected TechId. Quotes in the
        ' comment are doubled, so it's becomes 'it''s' inside the literal.
        Dim SqlString As String = "EXEC dbo.istStockMoveSP_Insert "
        SqlString += "@stockmove_stock_UniId=" & Me.StockDS.istStock.Select("stock_TechId=" & Me.n_stockown_stock_id.SelectedValue.ToString)(0).Item("stock_UniId").ToString & ","
        SqlString += "@stockmove_stockmovetype_UniId=" & Me.n_stockmove_stockmovetype_id.SelectedValue.ToString & ","
        SqlString += "@stockmove_office_TechId=" & Me.MdiParent.OfficeTechID_Client.ToString & ","
        SqlString += "@stockmove_user_TechId=" & Me.MdiParent.User_View.TechId.ToString & ","
        SqlString += "@stockmove_Date=NULL,"
        SqlString += "@stockmove_Amount=" & Me.stockmove_Amount.Value.ToString & ","
        SqlString += "@stockmove_Comment='" & Replace(Me.c_stockmove_comment.Text, "'", "''") & "'"

        Call ExecuteNonQurey(SqlString, Nothing, False)
    End Sub

    Private Sub daldelorStockOwn__Saved(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.SaveEventArg) Handles MyBase._Saved
        ' The old row for the stock is deleted and accepted, so it is removed locally and not left
        ' as a pending delete.
        If VanIlyenRekord Then
            Me.StockDS.istStockOwn.Select("stockown_stock_TechId=" & Me.n_stockown_stock_id.SelectedValue.ToString)(0).Delete()
            Me.StockDS.istStockOwn.AcceptChanges()
        End If

        ' Holdings brought down to exactly 0, such as 5 minus 5, are dropped from the local table.
        Dim rows As DataRow() = Me.StockDS.istStockOwn.Select("stockown_Amount=0")
        Dim i As Integer
        For i = 0 To rows.Length - 1
            rows(i).Delete()
        Next
        Me.StockDS.istStockOwn.AcceptChanges()
    End Sub

    Private Sub stockmove_amount_Validated(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Clears the error set by _Save or _Copy once the amount is above zero.
        If Me.stockmove_Amount.Value > 0 Then
            Me.ErrorProvider.SetError(Me.stockmove_Amount, "")
        End If
    End Sub

    Private Sub daldelorStockOwn__Copy(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.InsertEventArg) Handles MyBase._Copy
        ' Copying with a zero amount is refused in the same way, with its own message.
        If Me.stockmove_Amount.Value = 0 Then
            Me.ErrorProvider.SetError(Me.stockmove_Amount, GetMessage(290))
            e.Cancel = True
            Exit Sub
        End If

    End Sub

End Class
