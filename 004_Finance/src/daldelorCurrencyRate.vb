' Manages a form for currency exchange rates: manual add, edit and delete, plus a bulk import that
' downloads a rate web page, strips its markup and stores one rate per matched currency through a
' stored procedure. Handlers for the base form's events validate saves and keep currency 1 out of
' the add list. Rows of currency 1 get the parent's modify and delete commands turned off.
' _FormState carries the state from _Save to _Saved so only adds trigger a reload.
Imports CaltaVik

Public Class daldelorCurrencyRate
    Inherits CaltaVik.DataForm

    ''' <summary>
    ''' Set in the _Save handler and read in the _Saved handler to tell whether the save just
    ''' completed was an add.
    ''' </summary>
    Private _FormState As CaltaVik.Enums.FormStates

    Private Sub daldelorCurrencyRate__InitializeDataForm() Handles MyBase._InitializeDataForm
        SetNaviButtons(True, True, True, True, True, False, True)

        ' Fills CurrencyRateDS.istCurrency with active currencies ordered by name.
        Me.AddAssistantView("SELECT curr_UniId, curr_Name FROM istCurrency WHERE curr_sysactive=1 ORDER BY curr_Name", Me.CurrencyRateDS.istCurrency, "- Üres -", 1)
        Me.SetParentDataSource(Me.CurrencyRateDA, "", "")

    End Sub

    Private Sub ImportFromFileBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportFromFileBTN.Click
        MsgBox("Fejlesztés alatt!", MsgBoxStyle.Exclamation, "Üzenet")
    End Sub

    Public Function StripTags(ByVal HTML As String) As String        ' Removes tags from passed HTML        
        ' Drops everything from each "<" to the next ">", so "<b>EUR</b> 380" becomes "EUR 380";
        ' text between tags is kept, including any stray ">".
        Return System.Text.RegularExpressions.Regex.Replace(HTML, "<[^>]*>", "")
    End Function

    Private Sub ImportFromNetBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportFromNetBTN.Click
        Try
            ' DefaultButton2 makes No the default, so pressing Enter does not start the download.
            If MsgBox(GetMessage(305), MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Importálás") = MsgBoxResult.Yes Then
                Dim DocumentContents As String
                Using wc As System.Net.WebClient = New System.Net.WebClient
                    ' The bytes are always decoded as UTF-8, whatever encoding the page declares.
                    DocumentContents = System.Text.Encoding.UTF8.GetString(wc.DownloadData("http://www.mnb.hu/engine.aspx?page=napiarfolyamok"))
                End Using
                Dim PureText As String

                PureText = StripTags(DocumentContents)

                ' Finds the heading in the plain text, skips its 45 characters and parses the next
                ' 13 characters as the publication date; a missing heading or unparsable date
                ' throws and lands in the Catch.
                Dim publishedDate As Date = CDate(PureText.Substring(PureText.IndexOf("Az MNB legfrissebb hivatalos devizaárfolyamai") + 45, 13))

                ' Imports only when the page date is not earlier than the database server's
                ' current date, so an out-of-date page is refused with message 303.
                If publishedDate.Date >= CDate(ExecuteScalar("SELECT GETDATE()", Nothing, False)).Date Then

                    ' Every loaded rate row whose curr_Name occurs in the text is imported, so a
                    ' currency with several loaded rows is sent once per row.
                    For i As Integer = 0 To Me.CurrencyRateDS.istCurrencyRate.Rows.Count - 1
                        Dim substr As String = ""
                        Dim idx As Short = 1

                        If PureText.IndexOf(Me.CurrencyRateDS.istCurrencyRate.Rows(i)("curr_Name")) > -1 Then
                            Do
                                ' Starts three characters after the name and widens the slice one
                                ' character at a time until it holds a space, collecting the run
                                ' up to the first space.
                                substr = PureText.Substring(PureText.IndexOf(Me.CurrencyRateDS.istCurrencyRate.Rows(i)("curr_Name")) + 3, idx)
                                idx += 1
                            Loop Until substr.IndexOf(" ") > -1

                            substr = substr.Replace(" ", "")

                            Dim Amount As String
                            Dim Rate As String

                            ' With the space removed, the first character is always dropped. A run
                            ' of 7 or more characters whose second character is 0 is read as a
                            ' 100-unit quote: "10012,34" gives Rate "12,34" and Amount 100.
                            ' Otherwise "1380,12" gives Rate "380,12" and Amount 1.
                            If substr.Length >= 7 Then
                                If CDbl(substr.Substring(1, 1)) = 0 Then
                                    Rate = substr.Substring(3, substr.Length - 3)
                                    Amount = "100"
                                Else
                                    Rate = substr.Substring(1, substr.Length - 1)
                                    Amount = "1"
                                End If
                            Else
                                Rate = substr.Substring(1, substr.Length - 1)
                                Amount = "1"
                            End If

                            ' The comma decimal separator is swapped for a dot and parsed with the
                            ' invariant culture, so the result does not depend on the machine's
                            ' locale.
                            Dim RateValue As Decimal = Decimal.Parse(Rate.Replace(",", "."), System.Globalization.NumberStyles.Number, System.Globalization.CultureInfo.InvariantCulture)

                            ' Builds an EXEC-style call with named parameters; the rate is written
                            ' with the invariant culture so the SQL text always has a dot decimal.
                            Dim sqlcm As String = "istCurrencyRateCheckSP_Insert "

                            sqlcm &= "@currrate_curr_UniId=" & Me.CurrencyRateDS.istCurrencyRate.Rows(i).Item("currrate_curr_UniId").ToString & ","
                            sqlcm &= "@currrate_Rate=" & RateValue.ToString(System.Globalization.CultureInfo.InvariantCulture) & ","
                            sqlcm &= "@currrate_Amount=" & Amount.Replace(",", ".")

                            ExecuteNonQurey(sqlcm, Nothing, False)
                        End If
                    Next

                    ' Reloads so the rows inserted by the procedure appear in the grid.
                    Reload_ParentTable()
                    MsgBox(GetMessage(302), MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "Importálás")
                Else
                    MsgBox(GetMessage(303), MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "Importálás")
                End If

            End If

        Catch ex As Exception
            ' Any failure in download, parsing or the SQL calls ends the whole import with one
            ' generic message.
            MsgBox(GetMessage(301), MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "Hiba")
        End Try

    End Sub

    Private Sub daldelorCurrencyRate__AddNew() Handles MyBase._AddNew
        ' A new rate cannot be entered for currency 1; the filter is cleared again when the form
        ' returns to idle.
        Me.CurrencyView.RowFilter = "curr_UniId<>1"
        Me.currrate_Date.Value = Today

    End Sub

    Private Sub daldelorCurrencyRate__Save(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.SaveEventArg) Handles MyBase._Save
        ' Each check flags its own field and cancels without stopping, so all empty fields are
        ' marked in one save attempt.
        If Me.currrate_curr_UniId.SelectedValue = 0 Then
            Me.ErrorProvider.SetError(Me.currrate_curr_UniId, GetMessage(297))
            e.Cancel = True
        End If

        If Me.currrate_Rate.Value = 0 Then
            Me.ErrorProvider.SetError(Me.currrate_Rate, GetMessage(298))
            e.Cancel = True
        End If

        If Me.currrate_Amount.Value = 0 Then
            Me.ErrorProvider.SetError(Me.currrate_Amount, GetMessage(299))
            e.Cancel = True
        End If

        If Me.FormState = Enums.FormStates.FnAdd AndAlso Not e.Cancel Then
            ' For adds only, looks for an active rate of the same currency dated the server's
            ' today; CONVERT style 102 strips the time so the equality on date matches.
            If Not ExecuteScalar("SELECT currrate_UniId FROM istCurrencyRate WHERE currrate_Date=cast(convert(nvarchar,getdate(),102) as datetime) AND currrate_sysactive=1 AND currrate_curr_UniId=" & Me.ParentTableCM.Current("currrate_curr_UniId").ToString(), Nothing, False) Is Nothing Then
                MsgBox(GetMessage(300), MsgBoxStyle.Exclamation, "Hiba")
                e.Cancel = True
            End If
        End If

        ' Recorded even when the save was cancelled; _Saved reads it afterwards.
        _FormState = Me.FormState

    End Sub

    Private Sub daldelorCurrencyRate__FormStateChanged(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.FormStateChangedEventArg) Handles MyBase._FormStateChanged
        If e.FormState = Enums.FormStates.FnAdd Or e.FormState = Enums.FormStates.FnEdit Or e.FormState = Enums.FormStates.FnCopy Then
            Me.currrate_curr_UniId.Focus()
        End If

        If e.FormState = Enums.FormStates.FnIdle Then
            ErrorProvider.SetError(currrate_curr_UniId, "")
            ErrorProvider.SetError(currrate_Rate, "")
            ErrorProvider.SetError(currrate_Amount, "")
            Me.CurrencyView.RowFilter = ""
            ' Mono leaves the bound box unselected when its list's filter changes: the rate's currency is put back.
            Me.currrate_curr_UniId.DataBindings("SelectedValue").ReadValue()
        End If

        ' While editing, the currency cannot be changed, only the other fields.
        If e.FormState = Enums.FormStates.FnEdit Then CType(Me.currrate_curr_UniId, Control).Enabled = False
    End Sub

    Private Sub currrate_Rate_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles currrate_Rate.Validating
        ' Keeps focus in the box until the text is numeric and non-zero.
        If IsNumeric(Me.currrate_Rate.Text) = False OrElse Me.currrate_Rate.Value = 0 Then
            e.Cancel = True
        End If
    End Sub

    Private Sub currrate_Rate_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles currrate_Rate.Validated
        Me.currrate_Rate.Value = CDbl(Me.currrate_Rate.Text)
    End Sub

    Private Sub currrate_Amount_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles currrate_Amount.Validating
        If IsNumeric(Me.currrate_Amount.Text) = False OrElse Me.currrate_Amount.Value = 0 Then
            e.Cancel = True
        End If
    End Sub

    Private Sub currrate_Amount_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles currrate_Amount.Validated
        ' Unlike the rate box, the amount is written straight into the current row of the parent
        ' table.
        Me.ParentTableCM.Current("currrate_Amount") = CDbl(Me.currrate_Amount.Text)
    End Sub

    Private Sub daldelorCurrencyRate__PositonChanged() Handles MyBase._PositonChanged
        SetButtonStates()
    End Sub

    Private Sub SetButtonStates()
        ' Rows of currency 1 cannot be modified or deleted; the commands are reached late-bound
        ' through the MDI parent, so a parent lacking them fails at run time.
        If Me.ParentTableCM.Current("currrate_curr_UniId") = 1 Then
            CObj(Me.MdiParent).Modify_Command.Enabled = False
            CObj(Me.MdiParent).Delete_Command.Enabled = False
        Else
            CObj(Me.MdiParent).Modify_Command.Enabled = True
            CObj(Me.MdiParent).Delete_Command.Enabled = True
        End If
    End Sub

    Private Sub daldelorCurrencyRate__Delete(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.DeleteEventArg) Handles MyBase._Delete
        ' Anything but an explicit Yes cancels the delete; No is the default button.
        If MsgBox(GetMessage(304), MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Törlés") <> MsgBoxResult.Yes Then e.Cancel = True : Exit Sub
    End Sub

    Private Sub daldelorCurrencyRate_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        SetButtonStates()
    End Sub

    Private Sub daldelorCurrencyRate__Saved(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.SaveEventArg) Handles MyBase._Saved
        ' Only an add reloads the parent table; edits are left as they are.
        If _FormState = Enums.FormStates.FnAdd Then
            Reload_ParentTable()
        End If
    End Sub
End Class
