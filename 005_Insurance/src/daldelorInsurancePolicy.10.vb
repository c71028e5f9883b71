' Drives the insurance policy form: printing or exporting the current policy, cancelling a policy
' issued today, linking or clearing its client, and recalculating dates and price as fields
' change. Every handler reads and writes the current policy row through ParentTableCM, and the
' addition rows through InsurancePolicyDS1 and AdditionCM. Printing picks a report and its
' parameters from the insurer. After a print, RefreshAfterPrint bumps the print counters both in
' the database and in the bound row. Changing the product re-runs the start-date handler, so the
' minimum-length rule and CalculateFinalPrice both apply to the new product.
Imports System
Imports Finance
Imports C1.Win.C1Input
Imports CaltaVik
Imports CaltaVik.Enums
Imports System.Data
Imports System.Data.SqlClient

Partial Public Class daldelorInsurancePolicy
    Inherits CaltaVik.DataForm

    ''' <summary>
    ''' A save that fails with a SqlException shows the server message and then closes the form.
    ''' NoConfirmOnClose is set before Close so that the close already runs with that flag on.
    ''' </summary>
    Private Sub daldelorInsurancePolicy__SaveSqlEx(ByVal sender As Object, ByVal e As System.Data.SqlClient.SqlException) Handles Me._SaveSqlEx
        MsgBox(e.Message, MsgBoxStyle.Exclamation, "Hiba a mentésnél")
        NoConfirmOnClose = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' Only the first selected row of each addition kind counts, and its amount is price times
    ''' headcount. The Math.Abs on the child amount means a row with price -500 and headcount 2
    ''' prints as 1000. The insurer from insco_TechId picks the report file and its named
    ''' parameters. Every report is filtered to the current policy's ins_UniId. The button in e then
    ''' decides whether the view is handed to FormBirth or printed or exported and closed.
    ''' </summary>
    Private Sub daldelorInsurancePolicy__Print(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.PrintEventArg) Handles Me._Print
        Dim EuPrice As Double = 0
        Dim ChildPrice As Double = 0
        Dim PV As CaltaVik.daldelorPrintView
        Dim RaftingPrice As Double = 0
        Dim Above65Price As Double = 0
        Dim InsuranceCompany As CaltaVik.Enums.Insurance.Company = CType(insco_TechId, CaltaVik.Enums.Insurance.Company)

        Dim EuRows() As DataRow = InsurancePolicyDS1.istInsuranceAddition.Select("selected<>0 and insadd_Eu=1")
        If EuRows.Length > 0 Then
            EuPrice = EuRows(0)("price") * EuRows(0)("headcount")
        End If
        Dim ChildRows() As DataRow = InsurancePolicyDS1.istInsuranceAddition.Select("selected<>0 and insadd_Child=1")
        If ChildRows.Length > 0 Then
            ChildPrice = Math.Abs(ChildRows(0)("price") * ChildRows(0)("headcount"))
        End If
        Dim RaftingRows() As DataRow = InsurancePolicyDS1.istInsuranceAddition.Select("selected<>0 and insadd_Name='Rafting'")
        If RaftingRows.Length > 0 Then
            RaftingPrice = RaftingRows(0)("price") * RaftingRows(0)("headcount")
        End If
        Dim Above65Rows() As DataRow = InsurancePolicyDS1.istInsuranceAddition.Select("selected<>0 and insadd_Name='65%'")
        If Above65Rows.Length > 0 Then
            Above65Price = Above65Rows(0)("price") * Above65Rows(0)("headcount")
        End If

        Select Case InsuranceCompany
            Case CaltaVik.Enums.Insurance.Company.AviationPartner
                Dim AutoRows() As DataRow = InsurancePolicyDS1.istInsuranceAddition.Select("selected<>0 and insadd_Auto=1")
                ' The AviationPartner report gets text labels, not amounts: the first selected
                ' auto addition's name, a world or Europe label depending on whether an EU
                ' addition is selected, and a sports label if Rafting or Sport extra is ticked.
                Dim SportsRows() As DataRow = InsurancePolicyDS1.istInsuranceAddition.Select("selected<>0 and (insadd_Name='Rafting' or insadd_Name='Sport extra')")
                Dim AutoPrice As String = ""
                Dim WorldPrice As String = ""
                Dim SportsPrice As String = ""
                If AutoRows.Length > 0 Then
                    AutoPrice += AutoRows(0)("insadd_Name")
                End If
                If EuRows.Length > 0 Then
                    WorldPrice += "Világ / World"
                Else
                    WorldPrice += "Európa"
                End If
                If SportsRows.Length > 0 Then
                    SportsPrice += "Sport Extra"
                End If
                PV = New daldelorPrintView("BiztositasEUB.rpt", InsurancePolicyDS1, "{isvInsurancePolicy.ins_UniId}=" & ParentTableCM.Current("ins_UniId").ToString, New String() {"auto_extra", "vilag_world", "sport_extra"}, New String() {AutoPrice, WorldPrice, SportsPrice}, "", Nothing, Nothing, Nothing, "", 0, 0, 0, 0)
                PV.RefreshAfterPrint = New CaltaVik.daldelorPrintView.RefreshAfterPrintDelegate(AddressOf RefreshAfterPrint)
            Case CaltaVik.Enums.Insurance.Company.Atlasz
                Dim ParamNames() As String = New String() {"EuPrice", "UtasNevek", "UtasSzuletesiDatumok"}
                Dim ParamValues() As String = New String() {EuPrice.ToString, "", ""}
                ' The last two parameter values start empty and are passed together with EuPrice
                ' to CopyInsuranceDetailToReportParameters, which receives the same array that the
                ' report later gets.
                CopyInsuranceDetailToReportParameters(ParamValues)
                Dim Versio As String = ""
                Select Case CInt(ParentTableCM.Current("ins_insprod_UniId"))
                    Case REPJEGY_BIZTOSITAS_UNIID
                        Versio = "Repulojegy"
                    Case 64
                        Versio = "FakultativUtlemondasi"
                End Select
                ' For the air-ticket product and for product 64, the report file gets a version
                ' suffix, as in BiztositasAtlaszRepulojegy.rpt. The first parameter is then
                ' renamed Verzio with an empty value, so EuPrice is not passed to those reports.
                If Versio <> "" Then
                    ParamNames(0) = "Verzio"
                    ParamValues(0) = ""
                    PV = New daldelorPrintView("BiztositasAtlasz" & Versio & ".rpt", InsurancePolicyDS1, "{isvInsurancePolicy.ins_UniId}=" & ParentTableCM.Current("ins_UniId").ToString, ParamNames, ParamValues, "", Nothing, Nothing, Nothing, "", 0, 0, 0, 0)
                Else
                    PV = New daldelorPrintView("BiztositasAtlasz.rpt", InsurancePolicyDS1, "{isvInsurancePolicy.ins_UniId}=" & ParentTableCM.Current("ins_UniId").ToString, ParamNames, ParamValues, "", Nothing, Nothing, Nothing, "", 0, 0, 0, 0)
                End If
                PV.RefreshAfterPrint = New CaltaVik.daldelorPrintView.RefreshAfterPrintDelegate(AddressOf RefreshAfterPrint)
            Case CaltaVik.Enums.Insurance.Company.Winterthur
                PV = New daldelorPrintView("BiztositasWinterthur.rpt", InsurancePolicyDS1, "{isvInsurancePolicy.ins_UniId}=" & ParentTableCM.Current("ins_UniId").ToString, New String() {"RaftingPrice", "EuPrice", "Above65Price", "ChildPrice"}, New String() {RaftingPrice.ToString, EuPrice.ToString, Above65Price.ToString, ChildPrice.ToString}, "", Nothing, Nothing, Nothing, "", 0, 0, 0, 0)
                PV.RefreshAfterPrint = New CaltaVik.daldelorPrintView.RefreshAfterPrintDelegate(AddressOf RefreshAfterPrint)
            Case CaltaVik.Enums.Insurance.Company.Norrivik
                PV = New daldelorPrintView("BiztositasNorrivik.rpt", InsurancePolicyDS1, "{isvInsurancePolicy.ins_UniId}=" & ParentTableCM.Current("ins_UniId").ToString, Nothing, Nothing, "", Nothing, Nothing, Nothing, "", 0, 0, 0, 0)
                PV.RefreshAfterPrint = New CaltaVik.daldelorPrintView.RefreshAfterPrintDelegate(AddressOf RefreshAfterPrint)
        End Select

        Select Case e.NavigatorBTN
            Case NavigatorButtons.BirthdayBTN
                Me.MdiParent.FormBirth(PV, Me)
            Case NavigatorButtons.PrintBTN
                PV.Print()
                PV.Close()
            Case NavigatorButtons.ExportBTN
                PV.Export()
                PV.Close()

        End Select

        ' Runs the position-changed logic again after printing, so the form reflects the counters
        ' updated by RefreshAfterPrint.
        daldelorInsurancePolicy__PositonChanged()
    End Sub


    ''' <summary>
    ''' Only a policy dated today can be deleted. Even then it is not removed: after a confirmation
    ''' that defaults to No, it is marked storno with a zero price, and the operation becomes a
    ''' logical delete. Any other date, or a No answer, cancels the delete.
    ''' </summary>
    Private Sub daldelorInsurancePolicy__Delete(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.DeleteEventArg) Handles Me._Delete
        If ParentTableCM.Current("ins_Date").date = Date.Now.Date Then
            If MsgBox(Globals.GetMessage(421), MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, Me.Text) = MsgBoxResult.Yes Then
                ParentTableCM.Current("ins_Storno") = 1
                ParentTableCM.Current("ins_Price") = 0
                e.Operation = CaltaVik.Enums.OperationTypes.LogicalDelete
            Else
                e.Cancel = True
            End If
        Else
            MsgBox(Globals.GetMessage(422), MsgBoxStyle.Exclamation, Globals.GetMessage(423))
            e.Cancel = True
        End If
    End Sub

    Private Sub daldelorInsurancePolicy__Deleted(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.DeleteEventArg) Handles Me._Deleted
        ' AfterPolicyModified is optional, so other code is told about the cancellation only when
        ' it has set this callback.
        If Not IsNothing(AfterPolicyModified) Then
            AfterPolicyModified.Invoke(CaltaVik.Enums.Insurance.OperationType.Delete)
        End If
    End Sub

    ''' <summary>
    ''' Raised by the print view after a print. The database counter and the bound row are each
    ''' incremented, so the form shows the same count without a reload.
    ''' </summary>
    Private Sub RefreshAfterPrint()
        Globals.ExecuteNonQurey("UPDATE istInsurancePolicy SET ins_PrintCount=ins_PrintCount+1 WHERE ins_UniId=" & ParentTableCM.Current("ins_UniId").ToString, Nothing, False)
        ParentTableCM.Current("ins_PrintCount") += 1
        ' The printed flag is only offered while it is still false. Once it is set, later prints
        ' no longer ask.
        If Not ParentTableCM.Current("ins_Printed") AndAlso MsgBox(Globals.GetMessage(428), MsgBoxStyle.YesNo + MsgBoxStyle.Question, Globals.GetMessage(379)) = MsgBoxResult.Yes Then
            Globals.ExecuteNonQurey("UPDATE istInsurancePolicy SET ins_Printed=1 WHERE ins_UniId=" & ParentTableCM.Current("ins_UniId").ToString, Nothing, False)
            ParentTableCM.Current("ins_Printed") = 1
        End If
        ' Refresh pushes the changed row values back into the bound controls.
        ParentTableCM.Refresh()
    End Sub

    Private Sub daldelorInsurancePolicy_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The title gets the insurer's name from the istInsuranceCompany row matching
        ' insco_TechId. Indexing the Select result with (0) throws if no such row exists.
        Text += InsurancePolicyDS1.istInsuranceCompany.Select("insco_TechId=" & insco_TechId.ToString)(0)("insco_CompanyName")
        If manual Then
            Text &= " (kézi)"
        End If
        ' AdditionCM must be taken from the binding context before the addition grid's position
        ' events can use it.
        AdditionCM = BindingContext(AdditionView)
        ' Under Mono a grid on a tab page not shown yet has no window, and an insured person added to
        ' its list (a policy made from a reservation) can't become its current cell without one.
        Dim DetailGridWindow As IntPtr = DetailGrid.Handle
        initDetailButtons()

        ClearErrors()
    End Sub

    Private Sub ImportClientBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PartnerBTN.Click
        ' Opens the partner menu just under the button, 18 pixels below its top-left corner.
        PartnerMenu.ShowContextMenu(PartnerBTN, New Point(0, 18))
    End Sub

    Private Sub ImportPassanger_MenuItem_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles ImportPassanger_MenuItem.Click
        ' Opens the passenger list in select mode as a child of this form.
        Dim fp As New Finance.daldelorPassenger(0, CaltaVik.Enums.FormTypes.SelectMode)
        Me.MdiParent.formbirth(fp, Me)
    End Sub
    Private Sub ClientInsert_MenuItem_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles ClientInsert_MenuItem.Click
        Dim fc As New Finance.daldelorClient(CaltaVik.Enums.ClientType.Partner, CaltaVik.Enums.FormTypes.SelectMode)
        MdiParent.FormBirth(fc, Me)

    End Sub
    Private Sub ClientDelete_MenuItem_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles ClientDelete_MenuItem.Click
        ' Unlinks both the client and the passenger, because either one can fill the client
        ' fields, and blanks the copied name and address.
        ParentTableCM.Current("ins_client_TechId") = 0
        ParentTableCM.Current("ins_pass_TechId") = 0
        ParentTableCM.Current("ins_ClientName") = ""
        ParentTableCM.Current("ins_ClientPostCode") = ""
        ParentTableCM.Current("ins_ClientCity") = ""
        ParentTableCM.Current("ins_ClientAddress") = ""
        ParentTableCM.Current("ins_ClientCountry_UniId") = 0
        SetClientFields()
        c_ins_ClientName.Focus()

        ' Refresh makes the bound controls show the cleared values.
        ParentTableCM.Refresh()
    End Sub

    Private Sub AdditionCM_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles AdditionCM.PositionChanged
        ' A position of -1 means the addition list has no rows. Otherwise the first column, the
        ' selection tick, is editable only for additions whose insadd_Show is true.
        If AdditionCM.Position > -1 Then
            AdditionGrid.TableStyles(0).GridColumnStyles(0).ReadOnly = Not AdditionCM.Current("insadd_Show")
        End If

    End Sub

    Private Sub ins_DateTo_Validated( _
    ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles ins_DateTo.Validated
        ' An InsuranceException from the price calculation is caught and ignored here; other
        ' exception types still propagate.
        Try

            CalculateFinalPrice()

        Catch ex As InsuranceException

        End Try
    End Sub

    Private Sub ins_DateFrom_Validated( _
    ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles ins_DateFrom.Validated
        Try
            Dim insprod_Id As Integer = ParentTableCM.Current("ins_insprod_UniId")

            ' A product id of 0 means no product is chosen yet, so neither the date rule nor the
            ' price is applied.
            If insprod_Id <> 0 Then
                Dim insprodRow As DataRow = InsurancePolicyDS1.istInsuranceProduct.Select("insprod_UniId=" & insprod_Id.ToString)(0)

                ' If the period is shorter than the product's minimum, the end date is moved
                ' forward. The -1 counts the start day itself: from the 10th with a minimum of 3
                ' days, the end becomes the 12th.
                If CalculateValidDaySpan() < insprodRow("insprod_MinimumDays") Then
                    ParentTableCM.Current("ins_DateTo") = CDate(ParentTableCM.Current("ins_DateFrom")).AddDays(insprodRow("insprod_MinimumDays") - 1)
                End If
                CalculateFinalPrice()
            End If
        Catch ex As InsuranceException

        End Try
    End Sub

    Private Sub PartnerMenu_Popup(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PartnerMenu.Popup
        ' Clearing only makes sense when a client or a passenger is linked.
        ClientDelete_MenuItem.Enabled = (ParentTableCM.Current("ins_client_TechId") <> 0) Or (ParentTableCM.Current("ins_pass_TechId") <> 0)
    End Sub

    Friend Sub ins_insprod_UniId_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles ins_insprod_UniId.Validated
        Try
            Dim insprodRow As DataRow

            ' With a product chosen, its row drives the additions, the price display format and
            ' the geographic area. With no product, the area is reset to 0 and the addition detail
            ' rows are dropped.
            If ParentTableCM.Current("ins_insprod_UniId") > 0 Then
                insprodRow = InsurancePolicyDS1.istInsuranceProduct.Select("insprod_UniId=" & ParentTableCM.Current("ins_insprod_UniId").ToString)(0)
                Call ReloadAdditions()

                ' The air-ticket product shows prices without decimals; every other product shows
                ' two.
                If ParentTableCM.Current("ins_insprod_UniId") = REPJEGY_BIZTOSITAS_UNIID Then
                    ins_PriceBase.CustomFormat = "#####,####0"
                    ins_Price.CustomFormat = "#####,####0"

                Else
                    ins_PriceBase.CustomFormat = "#####,####0.#0"
                    ins_Price.CustomFormat = "#####,####0.#0"

                End If

                ParentTableCM.Current("ins_geo_UniId") = insprodRow("inspord_insgeo_UniId")
                ParentTableCM.Refresh()
            Else

                GeoCB.SelectedValue = 0

                InsurancePolicyDS1.istInsuranceAdditionDetail.Rows.Clear()
            End If
            ' Re-running the start-date handler applies the new product's minimum days and
            ' recalculates the price.
            Call ins_DateFrom_Validated(Nothing, Nothing)

        Catch ex As InsuranceException

        End Try
    End Sub

    ''' <summary>
    ''' Recalculates whenever the current cell moves, so ticking or unticking an addition updates
    ''' the total.
    ''' </summary>
    Private Sub AdditionGrid_CurrentCellChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AdditionGrid.CurrentCellChanged
        Try
            CalculateFinalPrice()
        Catch ex As InsuranceException

        End Try
    End Sub

    Private Sub AdditionGrid_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles AdditionGrid.Validated
        ' Leaving the grid recalculates as well, catching an edit made in the last cell before
        ' focus left.
        AdditionGrid_CurrentCellChanged(sender, e)
    End Sub

    Private Sub ins_GeoDateFrom_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles ins_GeoDateFrom.Validated
        ' Both dates must be filled before the length is shown and the error is cleared. The +1
        ' counts both ends, so the 1st to the 5th gives 5 days.
        If Not IsDBNull(ParentTableCM.Current("ins_GeoDateTo")) And Not IsDBNull(ParentTableCM.Current("ins_GeoDateFrom")) Then
            Dim span As TimeSpan = ParentTableCM.Current("ins_GeoDateTo").subtract(ParentTableCM.Current("ins_GeoDateFrom"))
            GeoDaySpan.Text = (span.Days + 1).ToString
            ErrorProvider.SetError(ins_GeoDateFrom, "")
        End If

    End Sub
    Private Sub ins_GeoDateTo_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles ins_GeoDateTo.Validated
        ' Either geographic date changing runs the same length calculation.
        Call ins_GeoDateFrom_Validated(Nothing, Nothing)
    End Sub

End Class
