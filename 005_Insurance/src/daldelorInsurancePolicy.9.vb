' Validates a policy record before the form saves it, then works out its final price and keeps its
' addition detail rows in step with the chosen additions. The _Save handler reads the current
' policy row through ParentTableCM and the insured rows through DetailCM and DetailView. Product
' limits come from the matching istInsuranceProduct row. The first failing check marks a control
' with ErrorProvider or shows a MsgBox, then sets e.Cancel, which stops the save. Once validation
' passes, CalculateFinalPrice runs, and the istInsuranceAddition rows are then copied into
' istInsuranceAdditionDetail.
Imports CaltaVik
Imports CaltaVik.Enums
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

Partial Public Class daldelorInsurancePolicy
    Inherits CaltaVik.DataForm

    ''' <summary>
    ''' The order matters: field checks first, then pricing, then syncing the additions. Any branch
    ''' that sets e.Cancel stops the save, and most of them return at once.
    ''' </summary>
    Private Sub daldelorInsurancePolicy__Save(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.SaveEventArg) Handles Me._Save

        ' When this is off, no field checks run and the final unselected-addition prompt is also
        ' skipped, but pricing and the addition sync below still run.
        If PreSaveChecksEnabled Then

            'Ha kezzel viszem be a szamot, akkor kell (mert lehet rossz vagy nem megfelelo a formatuma)
            If manual And (ParentTableCM.Current("ins_Number") <> "") Then
                ' The number is padded only for the lookup, so "123" is searched as "00000123".
                ' The row value itself stays unchanged.
                Dim DuplicateNumber As String = CStr(ParentTableCM.Current("ins_Number")).PadLeft(8, "0"c)
                ' Only active records are searched, and the current record is excluded by its own
                ' ins_UniId so it never matches itself. Single quotes are doubled inside the
                ' literal.
                Dim sqlDNum As String = "SELECT ins_UniId FROM istInsurancePolicy WHERE ins_SysActive=1 AND ins_Number='" & DuplicateNumber.Replace("'", "''") & "' AND ins_UniId<>" & ParentTableCM.Current("ins_UniId").ToString
                ' A Nothing result means no other active policy has this number.
                Dim result As Object = Globals.ExecuteScalar(sqlDNum, Connection, False)
                If Not IsNothing(result) Then
                    ErrorProvider.SetError(c_ins_Number, "Már létezik ez a kötvényszám az adatbázisban.")
                    e.Cancel = True
                    Exit Sub
                End If
            End If

            ' A product id of 0 means no product has been chosen.
            If ParentTableCM.Current("ins_insprod_UniId") = 0 Then
                ErrorProvider.SetError(ins_insprod_UniId, Globals.GetMessage(395))
                e.Cancel = True
                Exit Sub
            End If

            ' New policies may not start before today. Only the date parts are compared, so a
            ' start of today passes.
            If (FormState = FormStates.daldelorAdd) And (ParentTableCM.Current("ins_DateFrom").date < Date.Now.Date) Then
                ErrorProvider.SetError(ins_DateFrom, Globals.GetMessage(415))
                e.Cancel = True
                Exit Sub
            End If

            ' On edit, the start may not fall before the issue date held in ins_Date.
            If (FormState = FormStates.daldelorEdit) And (ParentTableCM.Current("ins_DateFrom").date < ParentTableCM.Current("ins_Date").date) Then
                ErrorProvider.SetError(ins_DateFrom, "A biztosítás kezdő dátuma nem lehet korábbi a kiállítás napjánál.")
                e.Cancel = True
                Exit Sub
            End If

            ' A start equal to the end passes; only a start after the end is rejected.
            If ParentTableCM.Current("ins_DateFrom").date > ParentTableCM.Current("ins_DateTo").date Then
                ErrorProvider.SetError(ins_DateFrom, Globals.GetMessage(416))
                e.Cancel = True
                Exit Sub
            End If

            ' The geographic period is checked only when its start date is filled in.
            If Not IsDBNull(ParentTableCM.Current("ins_GeoDateFrom")) Then
                Dim DateFrom As Date
                Dim DateTo As Date

                ' An empty ins_LengthenNumber uses the policy's own start as the window start.
                ' Otherwise the window starts at orig_DateFrom. Both cases end the window at
                ' ins_DateTo.
                If ParentTableCM.Current("ins_LengthenNumber") = "" Then
                    DateFrom = ParentTableCM.Current("ins_DateFrom")
                    DateTo = ParentTableCM.Current("ins_DateTo")
                Else
                    DateFrom = ParentTableCM.Current("orig_DateFrom")
                    DateTo = ParentTableCM.Current("ins_DateTo")
                End If

                ' Three cases fail: geo start before the window, geo end after it, or geo start
                ' after geo end. For a window of day 10 to day 40, a geo period of day 12 to day
                ' 41 fails.
                If (ParentTableCM.Current("ins_GeoDateFrom").date < DateFrom.Date) Or (ParentTableCM.Current("ins_GeoDateTo").date > DateTo.Date) Or (ParentTableCM.Current("ins_GeoDateFrom").date > ParentTableCM.Current("ins_GeoDateTo").date) Then
                    ErrorProvider.SetError(ins_GeoDateFrom, Globals.GetMessage(420))
                    e.Cancel = True
                    Exit Sub
                End If
            End If


            If ParentTableCM.Current("ins_ClientName").length = 0 Then
                ErrorProvider.SetError(c_ins_ClientName, Globals.GetMessage(393))
                e.Cancel = True
                Exit Sub
            End If

            ' Full date values are compared here. If issued on day 0, a start on day 365 passes
            ' and a start on day 366 is rejected.
            If CDate(ParentTableCM.Current("ins_Date")).AddDays(365) < ParentTableCM.Current("ins_DateFrom") Then
                ErrorProvider.SetError(ins_DateFrom, "A kötvényt legkorábban a biztosítási érvényesség megkezdése előtt 365 nappal lehet csak megkötni.")
                e.Cancel = True
                Exit Sub
            End If


            ' Both vehicle checks run before returning, so a missing plate and a missing traffic
            ' date are flagged together.
            If auto_num > 0 Then

                'gepjarmuves vagy repceges ADATOK kepernyon (CONTAINER) megvan adva kotelez?, 

                If ParentTableCM.Current("ins_CarPlate").length = 0 Then
                    ErrorProvider.SetError(ins_CarPlate, Globals.GetMessage(377))
                    e.Cancel = True
                End If

                If IsDBNull(ParentTableCM.Current("ins_TrafficPutDate")) Then
                    ErrorProvider.SetError(ins_TrafficPutDate, Globals.GetMessage(377))
                    e.Cancel = True
                Else
                    If ParentTableCM.Current("ins_LengthenNumber").length > 0 Then
                        ' 3652.5 days is ten years of 365.25 days. A renewal measures from
                        ' orig_Date, otherwise from ins_Date. With a reference of day 4000, a
                        ' traffic date of day 300 gives -3700 and is rejected.
                        If CDate(ParentTableCM.Current("ins_TrafficPutDate")).Subtract(ParentTableCM.Current("orig_Date")).totaldays < -3652.5 Then
                            ErrorProvider.SetError(ins_TrafficPutDate, Globals.GetMessage(433))
                            e.Cancel = True
                        End If
                    Else
                        If CDate(ParentTableCM.Current("ins_TrafficPutDate")).Subtract(ParentTableCM.Current("ins_Date")).totaldays < -3652.5 Then
                            ErrorProvider.SetError(ins_TrafficPutDate, Globals.GetMessage(433))
                            e.Cancel = True
                        End If
                    End If
                End If

                ' Returns only after both vehicle fields have been marked.
                If e.Cancel Then Exit Sub

            End If

            ' The flight-ticket product requires a ticket number.
            If (ParentTableCM.Current("ins_insprod_UniId") = REPJEGY_BIZTOSITAS_UNIID) And (ParentTableCM.Current("ins_FlightTicketNumber").length = 0) Then
                ErrorProvider.SetError(ins_FlightTicketNumber, "Kötelező mező.")
                e.Cancel = True
                Exit Sub
            End If

            ' A manual policy needs a number unless its product is the flight-ticket product or
            ' product 64.
            If manual And (ParentTableCM.Current("ins_insprod_UniId") <> REPJEGY_BIZTOSITAS_UNIID) And (ParentTableCM.Current("ins_insprod_UniId") <> 64) Then
                If ParentTableCM.Current("ins_Number").length < 1 Then
                    ErrorProvider.SetError(c_ins_Number, Globals.GetMessage(454))
                    e.Cancel = True
                End If
            End If

            ' Both price fields are checked before returning, so each zero one is marked.
            If manual Then
                If ParentTableCM.Current("ins_PriceBase") = 0 Then
                    ErrorProvider.SetError(ins_PriceBase, Globals.GetMessage(454))
                    e.Cancel = True
                End If
                If ParentTableCM.Current("ins_Price") = 0 Then
                    ErrorProvider.SetError(ins_Price, Globals.GetMessage(454))
                    e.Cancel = True
                End If
                If e.Cancel Then Exit Sub
            End If

            ' Switches to the detail tab so the user sees where the missing rows belong.
            If DetailCM.Count < 1 Then
                TabControl1.SelectedTab = DetailTabPage
                MsgBox(Globals.GetMessage(394), MsgBoxStyle.Exclamation, Globals.GetMessage(386))
                e.Cancel = True
                Exit Sub
            End If

            'termek limit mezőihez kapcsolódó ellenőrzések
            Dim product_adatlap As DataRow = InsurancePolicyDS1.istInsuranceProduct.Select("insprod_UniId=" + ParentTableCM.Current("ins_insprod_UniId").ToString)(0)

            ' product_adatlap is the first product row whose id matches. The insured row count
            ' must lie within the minimum and maximum strength, both inclusive. The limits fill
            ' the {1} and {2} placeholders.
            If DetailCM.Count < product_adatlap("insprod_MinimumStrength") Or DetailCM.Count > product_adatlap("insprod_MaximumStrength") Then
                TabControl1.SelectedTab = DetailTabPage
                MsgBox(Globals.GetMessage(401).Replace("{1}", product_adatlap("insprod_MinimumStrength").ToString).Replace("{2}", product_adatlap("insprod_MaximumStrength").ToString), MsgBoxStyle.Exclamation, Globals.GetMessage(386))
                e.Cancel = True
                Exit Sub
            End If

            ' Age limits are skipped for the flight-ticket product. Ages are computed as of Now,
            ' the bounds are inclusive, and the first row outside them is named in {3}.
            If ParentTableCM.Current("ins_insprod_UniId") <> REPJEGY_BIZTOSITAS_UNIID Then
                Dim Age As Integer

                For Each drv As DataRowView In DetailView
                    Age = Globals.CalculateAge(Now, drv("insdet_DateOfBirth"))
                    If Age < product_adatlap("insprod_MinimumAge") Or Age > product_adatlap("insprod_MaximumAge") Then
                        TabControl1.SelectedTab = DetailTabPage
                        MsgBox(Globals.GetMessage(402).Replace("{1}", product_adatlap("insprod_MinimumAge").ToString).Replace("{2}", product_adatlap("insprod_MaximumAge")).Replace("{3}", drv("insdet_Name")), MsgBoxStyle.Exclamation, Globals.GetMessage(386))
                        e.Cancel = True
                        Exit Sub
                    End If
                Next
            End If


            ' Family products count insured rows whose age falls within the child age range,
            ' inclusive. With ChildNumber 2 and only one such row, the save is cancelled.
            If product_adatlap("insprod_Family") Then
                Dim ChildCount As Integer = 0
                Dim Age As Integer

                For Each drv As DataRowView In DetailView
                    Age = Globals.CalculateAge(Now, drv("insdet_DateOfBirth"))
                    If (Age >= product_adatlap("insprod_ChildMinAge")) And (Age <= product_adatlap("insprod_ChildMaxAge")) Then
                        ChildCount += 1
                    End If
                Next

                If ChildCount < product_adatlap("insprod_ChildNumber") Then
                    TabControl1.SelectedTab = DetailTabPage
                    MsgBox(Globals.GetMessage(403).Replace("{1}", product_adatlap("insprod_ChildNumber").ToString), MsgBoxStyle.Exclamation, Globals.GetMessage(386))
                    e.Cancel = True
                    Exit Sub
                End If
            End If


            ' Vehicle data entered while auto_num is 0 is refused, since the vehicle checks above
            ' did not run.
            If ((ParentTableCM.Current("ins_CarPlate").length > 0) Or Not IsDBNull(ParentTableCM.Current("ins_TrafficPutDate"))) AndAlso (auto_num = 0) Then
                MsgBox(Globals.GetMessage(434), MsgBoxStyle.Exclamation, Globals.GetMessage(386))
                e.Cancel = True
                Exit Sub
            End If


        End If

        ' This runs even with checks disabled. An InsuranceException cancels the save without a
        ' message from this handler; other exceptions are not caught here.
        Try
            CalculateFinalPrice()
        Catch ex As InsuranceException
            e.Cancel = True
            Exit Sub
        End Try

        ' Keeps only the name of the last unselected child addition that has a headcount.
        Dim NotSelected As String = ""
        For Each add_drv As DataRow In InsurancePolicyDS1.istInsuranceAddition.Rows

            ' Deleted rows are included, so an earlier deleted detail row is found and reused
            ' rather than a second row being added.
            Dim DetailRows As DataRow() = InsurancePolicyDS1.istInsuranceAdditionDetail.Select("insadddet_insadd_UniId=" + add_drv("insadd_UniId").ToString, "", DataViewRowState.Deleted + DataViewRowState.CurrentRows)

            ' A DBNull selected value counts as selected. A positive headcount is also required.
            If (IsDBNull(add_drv("selected")) OrElse add_drv("selected")) And add_drv.Item("headcount") > 0 Then
                If DetailRows.Length = 0 Then
                    Dim addDetRow As DataRow = InsurancePolicyDS1.istInsuranceAdditionDetail.NewRow
                    addDetRow.Item("insadddet_insadd_UniId") = add_drv.Item("insadd_UniId")
                    addDetRow.Item("insadddet_Price") = add_drv("price")
                    addDetRow.Item("insadddet_HeadCount") = add_drv.Item("headcount")
                    InsurancePolicyDS1.istInsuranceAdditionDetail.Rows.Add(addDetRow)
                Else
                    ' A detail row that was not newly added gets RejectChanges first, which brings
                    ' back a deleted row before the new price and headcount are written.
                    If DetailRows(0).RowState <> DataRowState.Added Then DetailRows(0).RejectChanges()
                    DetailRows(0).Item("insadddet_Price") = add_drv("price")
                    DetailRows(0).Item("insadddet_HeadCount") = add_drv("headcount")
                End If

            Else
                ' Additions that are unselected or have no headcount lose their detail row.
                If DetailRows.Length > 0 Then
                    DetailRows(0).Delete()
                End If
                ' Records an unselected child addition so the user can confirm leaving it out.
                If add_drv.Item("insadd_Child") And add_drv.Item("headcount") > 0 Then
                    NotSelected = add_drv.Item("insadd_Name")
                End If
            End If
        Next
        ' Answering No cancels the save. The detail-row changes above have already been applied to
        ' the dataset by this point.
        If PreSaveChecksEnabled And NotSelected.Length > 0 Then
            If MsgBox(Globals.GetMessage(413).Replace("{1}", NotSelected), MsgBoxStyle.YesNo + MsgBoxStyle.Exclamation, Globals.GetMessage(386)) = MsgBoxResult.No Then
                e.Cancel = True
                Exit Sub
            End If
        End If
    End Sub

End Class
