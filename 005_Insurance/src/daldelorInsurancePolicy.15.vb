' Adds menu actions to the insurance policy form that create a cash receipt for the current policy
' and lengthen a policy into a new one. The automatic receipt path picks a cash register, inserts
' the receipt through a stored procedure and links receipt, policy and insurance invoice in one
' transaction, then writes the new keys into the bound row and opens the receipt form. The manual
' path only switches the form into number entry, and CashReceiptButton_Click finishes it when
' Enter or Escape is pressed in the number box. Lengthening snapshots the detail and addition
' tables, appends a copied policy row, refills both child tables from the snapshots and
' recalculates the price.
Imports CaltaVik.Globals
Imports CaltaVik.Enums
Imports System.Data
Imports System.Data.SqlClient
Imports C1.Win.C1Command
Partial Public Class daldelorInsurancePolicy
    Inherits CaltaVik.DataForm


#Region "New Item Menu"
#Region "Befizetésiblokkk"
    ''' <summary>
    ''' Gets the receipt key, number and date from the row the insert procedure returns. The same
    ''' command, bound to one transaction, then runs three updates, so the insert and every link
    ''' commit or roll back together.
    ''' </summary>
    Private Sub AutoCashReceipt_MenuItem_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles AutoCashReceipt_MenuItem.Click

        Dim SqlCmd As SqlCommand
        Dim Reader As SqlDataReader
        Dim Num As Integer
        Dim TransTime As Date
        ' This starting text is what the catch block logs if the failure comes before any SQL has
        ' been built, for example inside FindSuitableCashRegister.
        Dim SQLStr As String = "Nomen est omen"
        Dim cashrec_UniId As Integer
        Dim cashrec_Number As String
        Dim daldelorCashReceipt As Finance.daldelorCashReceipt
        Dim SqlTrans As SqlTransaction

        Try
            ' cashreg_UniId is a form field shared with the manual path; a value of zero or less
            ' means no register was found and only message 429 is shown.
            cashreg_UniId = FindSuitableCashRegister()
            If cashreg_UniId > 0 Then

                If Connection.State <> ConnectionState.Open Then Connection.Open()

                ' Every later statement goes through SqlCmd, which carries this transaction, so
                ' all of them run under it on the same connection.
                SqlTrans = Connection.BeginTransaction("InsPolicyAutoCashReceipt")
                SqlCmd = New SqlCommand("", Connection, SqlTrans)

                ' The procedure's arguments are positional, so adding or removing any value below
                ' shifts every later argument onto the wrong parameter.
                SQLStr = "EXEC istCashReceiptSP_Insert 1, "
                SQLStr += cashreg_UniId.ToString + ","
                ' MdiParent is cast to Object, so these members are bound at run time; if the
                ' parent lacks them, the error lands in the catch block.
                SQLStr += CType(MdiParent, Object).OfficeTechID_Client.ToString + ","
                SQLStr += CType(MdiParent, Object).User_Logged.TechId.ToString + ","
                SQLStr += "0, "
                SQLStr += "0, "
                SQLStr += "0, "
                SQLStr += ParentTableCM.Current("ins_insinv_UniId").ToString + ", "
                SQLStr += "0, "
                SQLStr += "NULL, "
                SQLStr += "NULL, "
                SQLStr += "@ClientName, "
                SqlCmd.Parameters.Add("@ClientName", SqlDbType.NVarChar).Value = ParentTableCM.Current("ins_ClientName")
                SQLStr += "1, "
                ' The amount is passed without its sign, and a comma decimal separator becomes a
                ' dot so the SQL text stays numeric; for example, a price of -1250,5 is sent as
                ' 1250.5. The sign only chooses the description below.
                SQLStr += Math.Abs(ParentTableCM.Current("ins_Price")).ToString.Replace(",", ".") & ", "
                SQLStr += Math.Abs(ParentTableCM.Current("ins_Price")).ToString.Replace(",", ".") & ", "
                SQLStr += Math.Abs(ParentTableCM.Current("ins_Price")).ToString.Replace(",", ".") & ", "
                SQLStr += Math.Abs(ParentTableCM.Current("ins_Price")).ToString.Replace(",", ".") & ", "
                ' Select(...)(0) needs a company row matching insco_TechId; without one, the index
                ' error rolls the transaction back through the catch block.
                Dim strInsPolNo As String = InsurancePolicyDS1.istInsuranceCompany.Select("insco_TechId=" & insco_TechId.ToString)(0)("insco_Name") + " " + ParentTableCM.Current("ins_Number")
                ' A negative price takes message 478, any other price takes 477, and {1} in either
                ' message is filled with the company name and policy number.
                If ParentTableCM.Current("ins_Price") < 0 Then
                    SQLStr += "@Description, "
                    SqlCmd.Parameters.Add("@Description", SqlDbType.NVarChar).Value = CaltaVik.Globals.GetMessage(478).Replace("{1}", strInsPolNo)
                Else
                    SQLStr += "@Description, "
                    SqlCmd.Parameters.Add("@Description", SqlDbType.NVarChar).Value = CaltaVik.Globals.GetMessage(477).Replace("{1}", strInsPolNo)
                End If
                SQLStr += "'', "
                SQLStr += "'', "
                SQLStr += Math.Abs(ParentTableCM.Current("ins_Price")).ToString.Replace(",", ".") & ", "
                SQLStr += "0, "
                SQLStr += "0, "
                SQLStr += Math.Abs(ParentTableCM.Current("ins_Price")).ToString.Replace(",", ".") & ", "
                SQLStr += "0, "
                SQLStr += "0, "
                SQLStr += "0, "
                SQLStr += "0, "
                SQLStr += "0, "
                SQLStr += "'', "
                SQLStr += "'', "
                SQLStr += "'', "
                SQLStr += "'', "
                SQLStr += "0, "
                SQLStr += "NULL, "
                SQLStr += "'', "
                SQLStr += "'', "
                SQLStr += "'', "
                SQLStr += "'', "
                SQLStr += "NULL, "
                SQLStr += "''"

                SqlCmd.CommandText = SQLStr
                Reader = SqlCmd.ExecuteReader
                ' Only the first returned row is read, and the three columns must be present in
                ' it.
                Reader.Read()
                cashrec_UniId = CType(Reader("cashrec_UniId"), Integer)
                cashrec_Number = CType(Reader("cashrec_Number"), String)
                TransTime = CType(Reader("cashrec_Date"), Date)
                ' The reader is closed before the next command because SqlClient allows only one
                ' open reader per connection unless multiple active result sets are enabled.
                Reader.Close()

                SQLStr = "UPDATE istInsurancePolicy SET ins_cashrec_UniId=" & cashrec_UniId.ToString
                SQLStr += " WHERE ins_UniId=" & ParentTableCM.Current("ins_UniId").ToString
                SqlCmd.CommandText = SQLStr
                SqlCmd.ExecuteNonQuery()

                ' The invoice key is read back from the database inside the transaction instead of
                ' being taken from the bound row.
                SQLStr = "SELECT ins_insinv_UniId FROM istInsurancePolicy"
                SQLStr += " WHERE ins_UniId=" & ParentTableCM.Current("ins_UniId").ToString
                SqlCmd.CommandText = SQLStr
                Num = SqlCmd.ExecuteScalar

                SQLStr = "UPDATE istCashreceipt SET cashrec_insinv_UniId=" & Num.ToString
                SQLStr += " WHERE cashrec_UniId=" & cashrec_UniId.ToString
                SqlCmd.CommandText = SQLStr
                SqlCmd.ExecuteNonQuery()

                ' The invoice's payment date is set to the receipt date the procedure returned,
                ' formatted by DateTime2SQL.
                SQLStr = "UPDATE istInsuranceInvoice SET insinv_PaymentDate='"
                SQLStr += CaltaVik.Globals.DateTime2SQL(TransTime)
                SQLStr += "' WHERE insinv_UniId=" & Num.ToString
                SqlCmd.CommandText = SQLStr
                SqlCmd.ExecuteNonQuery()

                SqlTrans.Commit()

                ' The bound row is updated only after the commit, so the screen shows values that
                ' are already stored.
                ParentTableCM.Current("ins_cashrec_UniId") = cashrec_UniId
                ParentTableCM.Current("cashrec_Number") = cashrec_Number
                ParentTableCM.Refresh()
                If ParentTableCM.Current("ins_cashrec_UniId") > 0 Then
                    ' The receipt opens in edit mode, and CashreceiptModified is handed to it as
                    ' the callback for changes made there.
                    daldelorCashReceipt = New Finance.daldelorCashReceipt(ParentTableCM.Current("ins_cashrec_UniId"), CaltaVik.Enums.FormTypes.Edit)
                    daldelorCashReceipt.CashreceiptModified = AddressOf Me.CashreceiptModified

                    CType(MdiParent, Object).FormBirth(daldelorCashReceipt, Me)
                End If

            Else
                MsgBox(GetMessage(429), MsgBoxStyle.Exclamation, GetMessage(386))
            End If
        Catch Exc As Exception
            ' On failure the reader is closed first, the transaction is rolled back next, and the
            ' error is then logged with the last SQL text built.
            If Not IsNothing(Reader) AndAlso Not Reader.IsClosed Then Reader.Close()
            If Not IsNothing(SqlTrans) Then SqlTrans.Rollback()
            CaltaVik.Globals.Log(Exc, "Hiba történt a bizonylat generálása során.", "daldelorInsurancePolicy", SQLStr)
        Finally
            ' The connection is closed on every exit, including when no register was found.
            If Connection.State <> ConnectionState.Closed Then Connection.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Puts the form into addition state with the receipt number box enabled; nothing is written
    ''' here, because CashReceiptButton_Click acts on the CashReceiptEdit value set here.
    ''' </summary>
    Private Sub ManualCashReceipt_MenuItem_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles ManualCashReceipt_MenuItem.Click

        cashreg_UniId = FindSuitableCashRegister()

        If cashreg_UniId > 0 Then
            CashReceiptButton.Text = "OK"
            FormState = FormStates.Addition
            CashReceiptEdit = CommandEditTypes.Accept
            cashrec_Number.Enabled = True
            cashrec_Number.Focus()
            DisableAllCommandButtons(False, False, True, False, False)
        Else
            MsgBox(GetMessage(429), MsgBoxStyle.Exclamation, GetMessage(386))
        End If
    End Sub

    Private Sub cashrec_Number_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cashrec_Number.KeyPress

        ' Key 27 is Escape and cancels, and key 13 is Enter and accepts. Both call the button
        ' handler with Nothing as event arguments, so that handler must not rely on e.
        Select Case Asc(e.KeyChar)
            Case 27
                CashReceiptEdit = CommandEditTypes.Cancel
                CashReceiptButton_Click(Me, Nothing)
            Case 13
                CashReceiptEdit = CommandEditTypes.Accept
                CashReceiptButton_Click(Me, Nothing)
        End Select
    End Sub

#End Region


    Private Sub LengthenButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LengthenButton.Click

        If MsgBox(GetMessage(435), MsgBoxStyle.YesNo Or MsgBoxStyle.Question, GetMessage(379)) = MsgBoxResult.Yes Then

            ' AcceptChanges drops deleted rows and marks the rest unchanged before the snapshot,
            ' so the copies hold only live rows.
            _SavedID = ID
            InsurancePolicyDS1.istInsuranceDetail.AcceptChanges()
            InsurancePolicyDS1.istInsuranceAddition.AcceptChanges()

            ' Clone copies only the schema. The snapshots are needed because both child tables are
            ' cleared further down.
            Dim DetailDV As DataTable = InsurancePolicyDS1.istInsuranceDetail.Clone
            Dim DetailRow As DataRow
            For Each DetailRow In InsurancePolicyDS1.istInsuranceDetail.Rows
                DetailDV.ImportRow(DetailRow)
            Next

            Dim AdditionDV As DataTable = InsurancePolicyDS1.istInsuranceAddition.Clone
            Dim AdditionRow As DataRow
            For Each AdditionRow In InsurancePolicyDS1.istInsuranceAddition.Rows
                AdditionDV.ImportRow(AdditionRow)
                ' A null "selected" value is set to DBNull explicitly on the copied row.
                If IsDBNull(AdditionRow("selected")) Then AdditionDV.Rows(AdditionDV.Rows.Count - 1)("selected") = DBNull.Value
            Next

            ' The original policy's key and price are kept in form fields for use after the new
            ' row becomes current.
            lengthen_uniid = ParentTableCM.Current("ins_UniId")
            lengthen_price = ParentTableCM.Current("ins_Price")

            Dim DetailNewRow As DataRow
            Dim AdditionNewRow As DataRow
            'Start Add New Record
            Dim NewPolicyRow As DataRow = InsurancePolicyDS1.isvInsurancePolicy.NewRow()
            Dim col As DataColumn
            For Each col In InsurancePolicyDS1.isvInsurancePolicy.Columns
                Select Case col.ColumnName
                    ' Keys, numbers and receipt and invoice links are left at their defaults, so
                    ' the new policy gets its own once it is saved.
                    Case "ins_UniId", "ins_Number", "ins_Lengthen", "cashrec_Number", "insinv_Number", "ins_insinv_UniId", "ins_cashrec_UniId"  'Do nothing
                    ' The orig_ columns keep the old policy's dates, with the time of day cut from
                    ' orig_Date.
                    Case "orig_Date"
                        Dim newDate As Date = ParentTableCM.Current("ins_Date")
                        NewPolicyRow(col) = New Date(newDate.Year, newDate.Month, newDate.Day)
                    Case "orig_DateFrom"
                        NewPolicyRow(col) = ParentTableCM.Current("ins_DateFrom")
                    Case "orig_DateTo"
                        NewPolicyRow(col) = ParentTableCM.Current("ins_DateTo")
                    Case "ins_Date"
                        NewPolicyRow(col) = Date.Now
                    Case "ins_DateFrom"
                        ' Both ends of the new period are set to the day after the old end date,
                        ' so the period is one day long until ins_DateTo is edited; the focus is
                        ' placed there at the end.
                        NewPolicyRow(col) = ParentTableCM.Current("ins_DateTo").Add(New TimeSpan(1, 0, 0, 0))
                    Case "ins_DateTo"
                        NewPolicyRow(col) = ParentTableCM.Current("ins_DateTo").Add(New TimeSpan(1, 0, 0, 0))
                    ' The new row points back to the policy it lengthens through the original's
                    ' number.
                    Case "ins_LengthenNumber"
                        NewPolicyRow(col) = ParentTableCM.Current("ins_Number")
                    Case Else
                        NewPolicyRow(col) = ParentTableCM.Current(col.ColumnName)
                End Select
            Next
            ' The screen is in edit before the new record becomes current, so the move doesn't run
            ' the browsing of a stored policy (which looks up an original already lengthened).
            FormState = FormStates.Edit
            InsurancePolicyDS1.isvInsurancePolicy.Rows.Add(NewPolicyRow)
            'End Add New Record
            ParentTableCM.Position = ParentTableCM.Count - 1
            ' The currency manager is unset while the table is emptied and refilled, and it is
            ' fetched again from BindingContext afterwards.
            DetailCM = Nothing
            InsurancePolicyDS1.istInsuranceDetail.Rows.Clear()
            For Each DetailNewRow In DetailDV.Rows
                Dim NewRow2 As DataRow = InsurancePolicyDS1.istInsuranceDetail.NewRow()
                Dim col3 As DataColumn
                For Each col3 In InsurancePolicyDS1.istInsuranceDetail.Columns
                    ' insdet_UniId and insdet_ins_UniId are skipped so each copied detail row gets a
                    ' new key and belongs to the new policy once it is saved.
                    If col3.ColumnName <> "insdet_UniId" And col3.ColumnName <> "insdet_ins_UniId" Then NewRow2(col3) = DetailNewRow(col3.ColumnName)
                Next
                InsurancePolicyDS1.istInsuranceDetail.Rows.Add(NewRow2)
            Next
            DetailCM = CType(BindingContext(DetailView), CurrencyManager)

            AdditionCM = Nothing
            InsurancePolicyDS1.istInsuranceAddition.Rows.Clear()
            For Each AdditionNewRow In AdditionDV.Rows
                Dim NewRow2 As DataRow = InsurancePolicyDS1.istInsuranceAddition.NewRow()
                Dim col2 As DataColumn
                For Each col2 In InsurancePolicyDS1.istInsuranceAddition.Columns
                    ' Unlike detail rows, addition rows are copied with every column, keys
                    ' included.
                    NewRow2(col2) = AdditionNewRow(col2.ColumnName)
                Next
                InsurancePolicyDS1.istInsuranceAddition.Rows.Add(NewRow2)
            Next
            AdditionCM = CType(BindingContext(AdditionView), CurrencyManager)
            Try
                ' An InsuranceException from the price calculation is swallowed, so lengthening
                ' still completes and leaves the form in edit mode.
                CalculateFinalPrice()
            Catch Exc As InsuranceException
            End Try
            daldelorInsurancePolicy__Modify()
            ins_DateTo.Focus()
        End If
    End Sub

#End Region

End Class
