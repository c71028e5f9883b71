' Ticket form logic that takes a year from the end of an invoice string, shows or hides the HUF
' price controls by the selected currency, converts the price to HUF using the active rate in
' istCurrencyRate, and flags an exchange number that matches no stored ticket. The handlers read
' and write the current row through ParentTableCM, so they act on the row currently bound there.
Imports CaltaVik.Globals

Partial Public Class daldelorFlightTicket
    Inherits CaltaVik.DataForm

#Region " Windows Form Designer generated code "

#End Region

    ''' <summary>
    ''' Cuts the year suffix off the string in place. It finds the first occurrence of each
    ''' separator, keeps the rightmost of those, and parses the text after it as the year, adding
    ''' 2000 when it is below 2000. It returns 1 January of that year: "123/24" becomes "123" and
    ''' returns 2024-01-01. With no separator the current year is used and the string is only
    ''' trimmed.
    ''' </summary>
    Private Function CheckInvoiceFormat(ByRef InvoiceString As String) As Date

        InvoiceString = Trim(InvoiceString)
        Dim cd(3) As Integer
        cd(0) = InvoiceString.IndexOf("/")
        cd(1) = InvoiceString.IndexOf("\")
        cd(2) = InvoiceString.IndexOf("-")
        cd(3) = InvoiceString.IndexOf("_")

        Dim max As Integer = -1
        For Each i As Integer In cd
            If (i > max) Then max = i
        Next

        Dim yr As Integer
        Dim ndt As Date
        Dim cnt As Integer

        If (max > -1) Then
            yr = CInt(InvoiceString.Substring(max + 1))
            If (yr < 2000) Then yr = yr + 2000
            cnt = InvoiceString.Length - max
            InvoiceString = InvoiceString.Substring(0, max)
        Else
            yr = Now.Year
        End If

        ndt = New DateTime(yr, 1, 1)

        Return ndt

    End Function

    Private Sub n_ft_curr_UniId_Validated(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Currency id 1 needs no conversion, so the HUF controls are hidden and ft_Price is copied
        ' into ft_PriceHUF.
        If ParentTableCM.Current("ft_curr_UniId") = 1 Then
            lblPriceHUF.Visible = False
            n_ft_PriceHUF.Visible = False
            btnCurrRate.Visible = False

            ParentTableCM.Current("ft_PriceHUF") = ParentTableCM.Current("ft_Price")
            ParentTableCM.Refresh()

        Else
            lblPriceHUF.Visible = True
            n_ft_PriceHUF.Visible = True
            btnCurrRate.Visible = True
        End If
    End Sub

    Private Sub n_ft_curr_UniId_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Only toggles visibility, and any error, such as having no current row, is ignored.
        Try

            If ParentTableCM.Current("ft_curr_UniId") = 1 Then
                lblPriceHUF.Visible = False
                n_ft_PriceHUF.Visible = False
                btnCurrRate.Visible = False
            Else
                lblPriceHUF.Visible = True
                n_ft_PriceHUF.Visible = True
                btnCurrRate.Visible = True
            End If

        Catch
        End Try
    End Sub

    Private Sub btnCurrRate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCurrRate.Click
        Dim rate As Single
        Dim amount As Integer
        Dim sum As Single

        sum = n_ft_Price.Value + ft_PriceExtra.Value

        Dim dt As DataTable
        Dim s As String
        s = "select currrate_Rate, currrate_Amount from istCurrencyRate where currrate_SysActive=1 AND currrate_curr_UniId=" & CInt(ParentTableCM.Current("ft_curr_UniId"))
        dt = ExecuteReader(s, Nothing, Nothing, False, Nothing, -1)

        If dt.Rows.Count < 1 Then
            MsgBox("Nem található érvényes árfolyam a valutához.", MsgBoxStyle.OKOnly + MsgBoxStyle.Exclamation, Me.Text)
            Exit Sub
        End If

        rate = CType(dt.Rows(0)(0), Single)
        amount = CType(dt.Rows(0)(1), Integer)
        ' The rate is quoted per amount units, so a price of 100 with extra 0 at rate 400 per 1
        ' gives 40000.
        n_ft_PriceHUF.Value = (sum * rate) / amount

        Dim infotext As String
        infotext = amount & " " & n_ft_curr_UniId.Text & " @ " & rate & " HUF"

        ' The old tooltip is removed so only the latest rate is shown.
        Me.CurrencyTag.RemoveAll()
        Me.CurrencyTag.SetToolTip(btnCurrRate, infotext)
    End Sub

    Private Sub UpdateOriginLabel()

        Dim n As Integer
        Dim s As String

        If Me.ParentTableCM.Position <> -1 Then
            ' Quotes in the exchange number are doubled for the SQL literal, and the label shows
            ' only when no ticket has that number.
            If Not IsDBNull(ParentTableCM.Current("ft_ExchangeNumber")) AndAlso CStr(ParentTableCM.Current("ft_ExchangeNumber")) <> "" Then
                s = "SELECT COUNT(*) FROM istFlightTicket WHERE ft_Number='" & Replace(CStr(ParentTableCM.Current("ft_ExchangeNumber")), "'", "''") & "'"
                n = CInt(ExecuteScalar(s, Connection, False))
                NoOriginLabel.Visible = (n = 0)
            Else
                NoOriginLabel.Visible = False
            End If
        Else
            NoOriginLabel.Visible = False
        End If
    End Sub

End Class
