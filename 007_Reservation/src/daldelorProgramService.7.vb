' Edits the price rows of a program service and ties them to the service being saved. The date
' validators build a Select expression that looks for other price rows whose date range overlaps
' the current row's range. They clear the From-date error only when there is no overlap and the
' range is ordered. Supply-price edits call CalculatePrice only in supply mode, and numeric
' controls write their text into the current price row. On save, the price adapter joins the
' caller's transaction and stamps new rows with the parent service id.
Partial Public Class daldelorProgramService
    Inherits CaltaVik.DataForm

    Private WithEvents _SelectedNode As System.Windows.Forms.TreeNode

#Region "ServicePrice"

    Private Sub servprice_DateFrom_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles servprice_DateFrom.Validated
        Dim ForError = True

        ' Dates become quoted SQL literals for DataTable.Select. Criteria matches three kinds of
        ' overlap. For a current range of 10–20, another row 5–12 holds DateFrom, a row 12–15 lies
        ' inside the range, and a row 18–25 holds DateTo.
        Dim DateFrom = "'" & CaltaVik.Globals.DateTime2SQL(ServicePriceCM.Current("servprice_DateFrom")) & "'"
        Dim DateTo = "'" & CaltaVik.Globals.DateTime2SQL(ServicePriceCM.Current("servprice_DateTo")) & "'"
        Dim Criteria = "((servprice_DateFrom <= " & DateFrom & " AND " & DateFrom & " <= servprice_DateTo) OR (" & DateFrom & " <= servprice_DateFrom AND servprice_DateTo <= " & DateTo & ") OR (servprice_DateFrom <= " & DateTo & " AND " & DateTo & " <= servprice_DateTo))"

        ' Nothing is checked while either picker is empty.
        If Not IsDBNull(servprice_DateFrom.Value) AndAlso Not IsDBNull(servprice_DateTo.Value) Then
            ' The current row is left out by its UniId. This handler only clears the error, and
            ' only when no other row overlaps and From is strictly before To.
            If ProgramServiceDS.istServicePrice.Select("servprice_UniId <> " & ServicePriceCM.Current("servprice_UniId").ToString & " AND " & Criteria).Length = 0 And servprice_DateFrom.Value < servprice_DateTo.Value Then
                ErrorProvider.SetError(servprice_DateFrom, "")
            End If
            ' A reversed range is repaired by raising To to From, so From 20 and To 10 becomes
            ' 20–20. An equal range still fails the strict check above, so the error is not
            ' cleared by it.
            If servprice_DateFrom.Value > servprice_DateTo.Value Then
                servprice_DateTo.Value = servprice_DateFrom.Value
            End If
        End If
    End Sub


    Private Sub servprice_DateTo_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles servprice_DateTo.Validated
        Dim ForError = True

        Dim DateFrom = "'" & CaltaVik.Globals.DateTime2SQL(ServicePriceCM.Current("servprice_DateFrom")) & "'"
        Dim DateTo = "'" & CaltaVik.Globals.DateTime2SQL(ServicePriceCM.Current("servprice_DateTo")) & "'"
        Dim Criteria = "((servprice_DateFrom <= " & DateFrom & " AND " & DateFrom & " <= servprice_DateTo) OR (" & DateFrom & " <= servprice_DateFrom AND servprice_DateTo <= " & DateTo & ") OR (servprice_DateFrom <= " & DateTo & " AND " & DateTo & " <= servprice_DateTo))"

        ' This is the same overlap test as the From handler, but with no empty-value guard and no
        ' range repair.
        If ProgramServiceDS.istServicePrice.Select("servprice_UniId <> " & ServicePriceCM.Current("servprice_UniId").ToString & " AND " & Criteria).Length = 0 And servprice_DateFrom.Value < servprice_DateTo.Value Then
            ErrorProvider.SetError(servprice_DateFrom, "")
        End If
    End Sub

    Private Sub n_servprice_SupplyPrice_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles n_servprice_SupplyPrice.Validated
        ' Price is recomputed only when the Supply box is checked; otherwise supply edits leave
        ' the price alone.
        If servprice_Supply.Checked Then
            CalculatePrice()
        End If
    End Sub

    Private Sub n_servprice_supplycurr_UniId_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles n_servprice_supplycurr_UniId.Leave
        If servprice_Supply.Checked Then
            CalculatePrice()
        End If
    End Sub

    Private Sub n_servprice_SupplyPriceCurrencyRate_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles n_servprice_SupplyPriceCurrencyRate.Leave
        If servprice_Supply.Checked Then
            CalculatePrice()
        End If
    End Sub

    Private Sub n_servprice_MarginPercent_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles n_servprice_MarginPercent.Leave
        ' The typed text is pushed into the named column on leave, so the value is stored even if
        ' the control has not committed it yet.
        NumericUpDownTextChange(n_servprice_MarginPercent, "servprice_MarginPercent")
    End Sub

    Private Sub servprice_PricePercent_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles servprice_PricePercent.Leave
        NumericUpDownTextChange(servprice_PricePercent, "servprice_PricePercent")
    End Sub

    Private Sub n_servprice_BrokeragePercent_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles n_servprice_BrokeragePercent.Leave
        NumericUpDownTextChange(n_servprice_BrokeragePercent, "servprice_BrokeragePercent")
    End Sub

    Private Sub n_servprice_pricecurr_UniId_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles n_servprice_pricecurr_UniId.Leave
        If servprice_Supply.Checked Then
            CalculatePrice()
        End If
    End Sub

    ''' <summary>
    ''' This handler has no Handles clause, so it runs only if attached with AddHandler. The
    ''' Validated handler below writes the same column.
    ''' </summary>
    Private Sub n_servprice_ExtensionTo_Leave(ByVal sender As Object, ByVal e As System.EventArgs)
        NumericUpDownTextChange(n_servprice_ExtensionTo, "servprice_ExtensionTo")
    End Sub

    Private Sub n_servprice_ExtensionFrom_Leave(ByVal sender As Object, ByVal e As System.EventArgs)
        NumericUpDownTextChange(n_servprice_ExtensionFrom, "servprice_ExtensionFrom")
    End Sub

    Private Sub daldelorProgramService__Saveing(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.SaveEventArg) Handles Me._Saveing
        ' All three commands join the save transaction, so price-row changes commit or roll back
        ' together with the rest of the form's save.
        ServicePriceDA.InsertCommand.Transaction = e.Transaction
        ServicePriceDA.UpdateCommand.Transaction = e.Transaction
        ServicePriceDA.DeleteCommand.Transaction = e.Transaction

        ' Only inserts get the current parent service id through @gecizes, which links newly added
        ' price rows to that service.
        ServicePriceDA.InsertCommand.Parameters("@gecizes").Value = ParentTableCM.Current("progserv_UniId")
        ServicePriceDA.Update(ProgramServiceDS.istServicePrice)
    End Sub

    Private Sub n_servprice_AgeFrom_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles n_servprice_AgeFrom.Validated
        ' The raw text is assigned, and the row's column type decides how it is converted.
        ServicePriceCM.Current("servprice_AgeFrom") = n_servprice_AgeFrom.Text
    End Sub
    Private Sub n_servprice_AgeTo_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles n_servprice_AgeTo.Validated
        ServicePriceCM.Current("servprice_AgeTo") = n_servprice_AgeTo.Text
    End Sub
    Private Sub n_servprice_ExtensionFrom_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles n_servprice_ExtensionFrom.Validated
        ServicePriceCM.Current("servprice_ExtensionFrom") = n_servprice_ExtensionFrom.Text
    End Sub
    Private Sub n_servprice_ExtensionTo_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles n_servprice_ExtensionTo.Validated
        ServicePriceCM.Current("servprice_ExtensionTo") = n_servprice_ExtensionTo.Text
    End Sub
    Private Sub n_servprice_AgeFrom_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles n_servprice_AgeFrom.GotFocus
        ' Selecting all the text on focus lets the user overwrite the age by simply typing.
        n_servprice_AgeFrom.Select(0, n_servprice_AgeFrom.Text.Length)
    End Sub
    Private Sub n_servprice_AgeTo_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles n_servprice_AgeTo.GotFocus
        n_servprice_AgeTo.Select(0, n_servprice_AgeTo.Text.Length)
    End Sub
#End Region

#Region "ProgramTechniciansAddingAutomatically"
    Private Sub SetProgserv_RealizeService_TechId()
        ' The scalar result is assigned to an Integer. BeginEdit and EndEdit wrap the write so it
        ' is committed to the current service row.
        Dim TechId As Integer = CaltaVik.Globals.ExecuteScalar(SQL_GET_DEFAULT_REALSERV_TECHID, Connection, False)
        CType(ParentTableCM.Current, DataRowView).BeginEdit()
        CType(ParentTableCM.Current, DataRowView)("progserv_realizeservice_TechId") = TechId
        CType(ParentTableCM.Current, DataRowView).EndEdit()
    End Sub
#End Region

#Region "Multiplicity"

    Private Sub ServiceMultiplierButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ServiceMultiplierButton.Click
        ' The dialog receives the program's turn handler and the current service's id and MID. On
        ' OK the parent table is reloaded before the tree is rebuilt, so the tree shows the new
        ' rows and the matching node is selected again.
        Dim f As New daldelorProgramServiceMultiplier(ProgramRow("prog_TurnHandler"), ParentTableCM.Current("progserv_UniId"), ParentTableCM.Current("progserv_MID"))
        If f.ShowDialog() = DialogResult.OK Then
            Reload_ParentTable()
            FillServiceTree()
            ServiceTree.SelectedNode = SelectActualNode(ServiceTree)
        End If
    End Sub

    Private Function CheckMultiplicity() As Integer
        Dim MID As Integer = ParentTableCM.Current("progserv_MID")
        ' Counts active services that share the current MID, including the current one. MID is an
        ' Integer, so the SQL gets a plain number.
        Return CaltaVik.Globals.ExecuteScalar("SELECT COUNT(*) FROM istProgramService WHERE progserv_SysActive=1 AND progserv_MID=" & MID.ToString, Connection, False)
    End Function

#End Region

End Class
