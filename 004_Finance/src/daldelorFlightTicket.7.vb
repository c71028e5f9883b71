' Handles refunding and voiding a flight ticket, keeps the discount amount and discount percentage
' fields in step, and finds an invoice by number for the current ticket. Refund and void both read
' the current row from ParentTableCM and run their writes in one SqlTransaction on the form's
' Connection. Each then reloads istFlightTicket into FlightTicketDS1 and resumes the grid and its
' binding. The discount handlers share the PercentCalc flag, so a value written by one does not
' make the other run again. The invoice lookup rebuilds the typed number according to the ticket's
' currency, then stores the id of the invoice it finds on the current row.
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports CaltaVik
Imports CaltaVik.Constants
Imports CaltaVik.Functions

Partial Public Class daldelorFlightTicket
    Inherits CaltaVik.DataForm
#Region " Windows Form Designer generated code "

#End Region

#Region "Refaktorálás"
    ''' <summary>
    ''' Refund copies the ticket with the amounts entered in the refund dialog and marks the
    ''' original as refunded ('R'). When the ticket is invoiced and center invoicing is on, it also
    ''' creates a correcting invoice, all inside one transaction.
    ''' </summary>
    Private Sub RefundButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RefundButton.Click
        Dim Sql As String
        Dim dPrice As Double = 0
        Dim dPriceHUF As Double = 0
        Dim dTAX As Double = 0
        Dim dRegFee As Double = 0
        Dim dHandlingFee As Double = 0
        Dim decCenterDiscount As Double = 0
        Dim bAutomaticInvoiceDone As Boolean = False
        Dim bTransactionStarted As Boolean = False
        Dim iNewTicket As Integer
        Dim SqlCmd As SqlCommand
        Dim SqlTransaction As SqlTransaction
        Dim sDiscount, sDPrice, sDTAX, sDRegFee, sDHandlingFee As String
        Dim f As daldelorFlightTicketRefund

        Try
            ' Only the newest active normal ('N') ticket with this number may be refunded. TOP 1
            ' ordered by ft_UniId descending picks the latest row, and any other current row is
            ' rejected.
            iNewTicket = Globals.ExecuteScalar("SELECT TOP 1 ft_UniId FROM istFlightTicket WHERE ft_SysActive=1 AND ft_Type='N' AND ft_Number='" + _
                ParentTableCM.Current("ft_Number").ToString.Replace("'", "''") + "' ORDER BY ft_UniId DESC", Connection, False)
            If iNewTicket <> CInt(ParentTableCM.Current("ft_UniId")) Then
                MsgBox("Ebből a jegyből több aktív is szerepel az adatbázisban, de csak a legutolsó téríthető vissza.", _
                    vbExclamation, Text)
                Exit Sub
            End If

            ' For an invoiced ticket, an existing 'R' row with the same number means a refund and
            ' its correcting invoice were already made, so a second refund is refused.
            If CInt(ParentTableCM.Current("ft_inv_UniId")) > 0 Then
                If CInt(Globals.ExecuteScalar("SELECT ft_UniId FROM istFlightTicket WHERE ft_Type='R' AND ft_Number='" + _
                    ParentTableCM.Current("ft_Number").ToString.Replace("'", "''") + "'", Connection, False)) > 0 Then
                    MsgBox("A repjegy már egyszer vissza lett térítve és készült hozzá helyesbítő számla is. " & _
                        "További visszatérítés nem lehetséges.", vbExclamation, "Visszatérítés")
                    Exit Sub
                End If
            End If

            ' Layout is suspended here, and the Finally block resumes it on every later exit,
            ' including a cancelled dialog.
            FlightTicketGrid.SuspendLayout()
            f = New daldelorFlightTicketRefund()
            ' The dialog starts from the base amount plus the extra amount for both price and tax,
            ' so the refund covers both parts.
            f.Price = ParentTableCM.Current("ft_Price") + ParentTableCM.Current("ft_PriceExtra")
            f.Tax = ParentTableCM.Current("ft_TAX") + ParentTableCM.Current("ft_TAXExtra")
            f.Regfee = ParentTableCM.Current("ft_RegistrationFee")
            f.Handlingfee = ParentTableCM.Current("ft_HandlingFee")
            f.Discount = ParentTableCM.Current("ft_Discount2")
            If f.ShowDialog() = DialogResult.OK Then
                dPrice = Convert.ToDouble(f.Price)
                dTAX = Convert.ToDouble(f.Tax)
                dRegFee = Convert.ToDouble(f.Regfee)
                dHandlingFee = Convert.ToDouble(f.Handlingfee)
                decCenterDiscount = Convert.ToDouble(f.Discount)
            Else
                Exit Sub
            End If

            ' Center settings decide where the fees go for the invoice correction: into the price,
            ' into the tax, or passed on separately. When a fee is folded in, its own argument
            ' becomes SQL NULL. Example: price 100, reg fee 5 and handling fee 3 under
            ' FTRegFeeToPrice give sDPrice "108".
            If CenterRow("center_FTRegFeeToPrice") Then
                dPrice += dRegFee + dHandlingFee
                sDRegFee = "NULL"
                sDHandlingFee = "NULL"
            ElseIf CenterRow("center_FTRegFeeToTAX") Then
                dTAX += dRegFee + dHandlingFee
                sDRegFee = "NULL"
                sDHandlingFee = "NULL"
            ElseIf CenterRow("center_FTRegFeeSeparate") Then
                sDRegFee = dRegFee.ToString.Replace(",", ".")
                sDHandlingFee = dHandlingFee.ToString.Replace(",", ".")
            End If

            ' When the discount is folded in, it is subtracted from the price. When it is kept
            ' separate, it is passed negated, so 20 becomes "-20".
            If CenterRow("center_FTDiscountToPrice") Then
                dPrice -= decCenterDiscount
                sDiscount = "NULL"
            ElseIf CenterRow("center_FTDiscountSeparate") Then
                sDiscount = (-1 * decCenterDiscount).ToString.Replace(",", ".")
            End If

            ' ToString follows the current culture, so a decimal comma is swapped for a dot to
            ' form a SQL numeric literal, e.g. "12,5" becomes "12.5".
            sDPrice = dPrice.ToString.Replace(",", ".")
            sDTAX = dTAX.ToString.Replace(",", ".")

            ' Amounts left unchanged in the dialog are sent as NULL to the invoice procedure,
            ' overriding the center-based values set above.
            If f.Regfee = ParentTableCM.Current("ft_RegistrationFee") Then sDRegFee = "NULL"
            If f.Handlingfee = ParentTableCM.Current("ft_HandlingFee") Then sDHandlingFee = "NULL"
            If f.Discount = ParentTableCM.Current("ft_Discount2") Then sDiscount = "NULL"

            ' The connection opened here is closed in Finally on every path.
            Connection.Open()

            SqlCmd = Connection.CreateCommand
            SqlTransaction = Connection.BeginTransaction
            SqlCmd.Connection = Connection
            SqlCmd.Transaction = SqlTransaction

            '<summary>Part.1. Bejegyzés másolása</summary>
            Sql = "EXEC istFlightTicketSP_Duplicate " & ParentTableCM.Current("ft_UniId").ToString & ", 1, 0, "
            ' The fourth EXEC argument is one quoted list of column assignments for the copy. In
            ' it, ft_Discount is recomputed from the adjusted dPrice and the original percentage.
            Sql &= "'ft_ImportDate=GETDATE(), "
            Sql &= "ft_Discount=" & (dPrice * ParentTableCM.Current("ft_DiscountPercent") / 100).ToString.Replace(",", ".") & ", "
            Sql &= "ft_DiscountPercent=" & ParentTableCM.Current("ft_DiscountPercent").ToString.Replace(",", ".") & ", "
            Sql &= "ft_Price=" & f.Price.ToString.Replace(",", ".") & ", "
            ' The forint price is scaled by the original ratio of ft_PriceHUF to ft_Price.
            ' Example: originals of 200 and 80000 with a new price of 150 give 150 * 400 = 60000.
            dPriceHUF = Convert.ToDouble(f.Price) * (CDbl(ParentTableCM.Current("ft_PriceHUF")) / CDbl(ParentTableCM.Current("ft_Price")))
            Sql &= "ft_PriceHUF=" & dPriceHUF.ToString.Replace(",", ".") & ", "
            Sql &= "ft_Tax=" & f.Tax.ToString.Replace(",", ".") & ", "
            Sql &= "ft_RegistrationFee=" & f.Regfee.ToString.Replace(",", ".") & ", "
            Sql &= "ft_HandlingFee=" & f.Handlingfee.ToString.Replace(",", ".") & ", "
            Sql &= "ft_Discount2=" & f.Discount.ToString.Replace(",", ".")
            Sql &= "'"
            SqlCmd.CommandText = Sql
            ' The procedure's scalar result replaces iNewTicket and is passed to the invoice
            ' procedure in Part 3 next to the original id.
            iNewTicket = SqlCmd.ExecuteScalar

            '<summary>Part.2. A repjegy lerontása</summary>
            Sql = "UPDATE istFlightTicket SET ft_SysActive=0, ft_Type='R' WHERE ft_UniId=" & _
                ParentTableCM.Current("ft_UniId").ToString
            ' Setting the original row inactive with type 'R' is also what the check near the top
            ' looks for, which blocks a later second refund of an invoiced ticket.
            SqlCmd.CommandText = Sql
            SqlCmd.ExecuteNonQuery()

            '<summary>Part.3. Automatikus javítószámla készítése, ha</summary>
            If ParentTableCM.Current("ft_inv_UniId") > 0 And CenterRow("center_FlightTicketInvoicing") Then
                ' The arguments are the invoice id, the original ticket id, the returned id, then
                ' the price, tax, reg fee, handling fee and discount strings built above. Any of
                ' the last four may be NULL.
                Sql = "EXEC istInvoiceFlightTicketSP_Delete " & ParentTableCM.Current("ft_inv_UniId").ToString & _
                    ", " & ParentTableCM.Current("ft_UniId").ToString & ", " & iNewTicket.ToString & ", " & _
                    sDPrice & ", " & sDTAX & ", " & sDRegFee & ", " & sDHandlingFee & ", " & sDiscount
                SqlCmd.CommandText = Sql
                SqlCmd.ExecuteNonQuery()
                bAutomaticInvoiceDone = True
            End If

            ' Clearing SqlTransaction after the commit stops the Catch block from rolling back
            ' committed work if the refresh below throws.
            SqlTransaction.Commit()
            SqlTransaction = Nothing
            Globals.WriteToLog(86, "daldelorFlightTicket", "", "", "", "", Nothing)
            ' The table is refilled from the database so the grid shows the new copy and the
            ' changed original.
            FlightTicketDS1.istFlightTicket.Rows.Clear()
            FlightTicketDA.Fill(FlightTicketDS1.istFlightTicket)
            ParentTableCM.ResumeBinding()
            FlightTicketGrid.ResumeLayout()
            SetAdditionalCommandButtons()

            If bAutomaticInvoiceDone Then
                MsgBox("Elkészült a visszatérítés és vele együtt a kapcsolódó helyesbítőszámla is.", _
                    vbInformation, "Visszatérítés")
            Else
                MsgBox("Elkészült a visszatérítés.", vbInformation, "Visszatérítés")
            End If
        Catch ex As Exception
            ' A failure at any step before the commit rolls back the copy, the status change and
            ' the invoice correction together.
            If Not IsNothing(SqlTransaction) Then SqlTransaction.Rollback()
            Globals.Log(ex, "Hiba történt a repjegy visszatérítése során.", "daldelorFlightTicket", Sql)
        Finally
            If Connection.State <> ConnectionState.Closed Then Connection.Close()
            FlightTicketGrid.ResumeLayout()
        End Try
    End Sub

    ''' <summary>
    ''' Void marks a normal ticket as 'V'. If the ticket is on an invoice, it either corrects that
    ''' invoice or cancels it entirely, depending on whether other tickets remain on it.
    ''' </summary>
    Private Sub VoidButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles VoidButton.Click
        Dim Sql As String
        Dim StornoVoid As Char
        Dim iFT_UniId, iInv_UniId As Integer
        Dim SqlCmd As SqlCommand
        Dim SqlTransaction As SqlTransaction
        Dim bAutoInvoiceDone, bAutoStornoDone As Boolean
        bAutoInvoiceDone = False
        bAutoStornoDone = False
        Try
            iFT_UniId = ParentTableCM.Current("ft_UniId")
            ' The type and the invoice id are read fresh from the database instead of the bound
            ' row, so a change made elsewhere since the grid was loaded is caught by the 'N'
            ' check.
            StornoVoid = Globals.ExecuteScalar("SELECT ft_Type FROM istFlightTicket WHERE ft_UniId=" & _
                iFT_UniId.ToString, Nothing, False)
            iInv_UniId = Globals.ExecuteScalar("SELECT ft_inv_UniId FROM istFlightTicket WHERE ft_UniId=" & _
                iFT_UniId.ToString, Nothing, False)
            If StornoVoid <> "N"c Then
                MsgBox("A repjegy nem rontható le, frissítse a képernyőt!", vbExclamation, Text)
                Exit Sub
            End If
            If MsgBox("Biztosan lerontható a repjegy?", vbYesNo + vbQuestion, Text) = MsgBoxResult.Yes Then
                Connection.Open()

                SqlCmd = Connection.CreateCommand
                SqlTransaction = Connection.BeginTransaction
                SqlCmd.Connection = Connection
                SqlCmd.Transaction = SqlTransaction

                Sql = "UPDATE istFlightTicket SET ft_SysActive=0, ft_Type='V' WHERE ft_UniId=" & _
                    iFT_UniId.ToString
                SqlCmd.CommandText = Sql
                SqlCmd.ExecuteNonQuery()
                '<summary>Automatikus javítószámla készítése:
                '1. Az ft_UniId-s jegy lerontása után, lévők-e még aktiv repjegyek a számlán?
                ' - Ha igen: javító
                ' - Ha nem: Stornó </summary>
                If iInv_UniId > 0 Then
                    ' This counts invoice lines linked to any flight ticket other than this one. A
                    ' count above zero means the invoice still covers other tickets and gets a
                    ' correcting invoice. Zero means the whole invoice is cancelled through
                    ' istInvoiceSP_Delete.
                    Sql = "SELECT COUNT(*) FROM istInvoiceDetail WHERE invdet_inv_UniId=" & iInv_UniId.ToString & _
                        " AND invdet_ft_UniId>0 AND invdet_ft_UniId<>" & iFT_UniId.ToString
                    SqlCmd.CommandText = Sql
                    If CInt(SqlCmd.ExecuteScalar) > 0 Then
                        ' The ticket id is passed for both ticket arguments, and zero is passed
                        ' for the two trailing arguments.
                        Sql = "EXEC istInvoiceFlightTicketSP_Delete " & iInv_UniId.ToString & "," & _
                        iFT_UniId.ToString & "," & iFT_UniId.ToString & ",0,0"
                        SqlCmd.CommandText = Sql
                        SqlCmd.ExecuteNonQuery()
                        bAutoInvoiceDone = True
                    Else
                        Sql = "EXEC istInvoiceSP_Delete " & iInv_UniId.ToString & ",0,0,0,1"
                        SqlCmd.CommandText = Sql
                        SqlCmd.ExecuteNonQuery()
                        bAutoStornoDone = True
                    End If
                End If

                SqlTransaction.Commit()
                ' As in the refund, clearing the transaction keeps Catch from rolling back after a
                ' successful commit.
                SqlTransaction = Nothing

                FlightTicketDS1.istFlightTicket.Rows.Clear()
                FlightTicketDA.Fill(FlightTicketDS1.istFlightTicket)
                ParentTableCM.ResumeBinding()
                FlightTicketGrid.ResumeLayout()
                SetAdditionalCommandButtons()

                If bAutoInvoiceDone Then
                    MsgBox("Elkészült a lerontás és vele együtt a kapcsolódó helyesbítőszámla is.", vbInformation, "Visszatérítés")
                ElseIf bAutoStornoDone Then
                    MsgBox("Elkészült a lerontás és vele együtt a kapcsolódó stornószámla is.", vbInformation, "Visszatérítés")
                Else
                    MsgBox("Elkészült a lerontás.", vbInformation, "Visszatérítés")
                End If
            End If

        Catch ex As Exception
            If Not IsNothing(SqlTransaction) Then SqlTransaction.Rollback()
            Globals.Log(ex, "Hiba történt a repjegy lerontása közben.", "daldelorFlightTicket", Sql)
        Finally
            If Connection.State <> ConnectionState.Closed Then Connection.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Recomputes the discount percentage from the discount amount and the price: 150 off a price
    ''' of 1000 gives 15.
    ''' </summary>
    Private Sub TogetherTB_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TogetherTB.ValueChanged
        Try
            ' Setting the percentage below fires discPercent, and PercentCalc makes that call exit
            ' at once instead of rewriting the amount.
            If Not PercentCalc Then
                PercentCalc = True
                Dim nProcent As Single
                Dim novl As Single
                Dim nÖsszeg As Single
                novl = n_ft_Discount2.Value
                nÖsszeg = n_ft_Price.Value
                nProcent = novl / nÖsszeg * 100
                n_ft_Discount2Percent.Value = nProcent
                PercentCalc = False
            End If
        Catch
            ' Any failure in the calculation sets the percentage to 0 and clears the guard, so
            ' later edits still recalculate.
            n_ft_Discount2Percent.Value = 0
            PercentCalc = False
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' Both Validated and ValueChanged call discPercent. The guard blocks only calls made while a
    ''' recalculation is already running.
    ''' </summary>
    Private Sub n_ft_Discount2Percent_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles n_ft_Discount2Percent.Validated
        discPercent()
    End Sub

    Private Sub n_ft_Discount2Percent_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles n_ft_Discount2Percent.ValueChanged
        discPercent()
    End Sub

    ''' <summary>
    ''' Derives the discount amount from the percentage, clamps the percentage to 0..100 and rounds
    ''' the amount up to a whole unit. Example: a price of 12345 at 10% gives 1234.5, stored as
    ''' 1235.
    ''' </summary>
    Private Sub discPercent()
        If PercentCalc Then Exit Sub
        PercentCalc = True
        If n_ft_Discount2Percent.Value < 0 Then n_ft_Discount2Percent.Value = 0
        If n_ft_Discount2Percent.Value > 100 Then n_ft_Discount2Percent.Value = 100
        ' The amount is zeroed before UpdateCountedFields runs and is set to the new value
        ' afterwards.
        n_ft_Discount2.Value = 0
        UpdateCountedFields()
        Dim nkedv As Single
        Dim ertek As Object = n_ft_Price.Value
        ' If the calculation throws, nkedv stays 0 and the discount amount becomes 0.
        Try
            nkedv = Math.Ceiling(CDbl((ertek * n_ft_Discount2Percent.Value) / 100))
        Catch
        End Try
        n_ft_Discount2.Value = nkedv
        PercentCalc = False
    End Sub

#Region "Refaktorálás (számlaszám)"

    ''' <summary>
    ''' Resolves a typed invoice number to a non-cancelled invoice dated within a year of the date
    ''' from CheckInvoiceFormat. On a match it links the invoice to the current ticket and enables
    ''' InvoiceBTN; otherwise it resets the field and disables the button.
    ''' </summary>
    Private Sub inv_Number_Validated(ByVal sender As Object, ByVal e As System.EventArgs)
        If Trim(inv_Number.Text) = "" Then
            inv_Number.Text = ""
            inv_MakeOutDate.ValueIsDbNull = True
            InvoiceBTN.Enabled = False
        Else
            Dim iYear As String
            Dim sSQL As String
            Dim sPrefix As String
            Dim iInvNum As Integer
            Dim dStartDate As System.DateTime
            Dim sInvoiceNumber As String = Trim(inv_Number.Text)
            ' CheckInvoiceFormat receives the trimmed text before any padding or prefixing.
            Dim dMakeOutDate As Object = CheckInvoiceFormat(sInvoiceNumber)
            ' Padding to two characters keeps the Substring(0, 2) prefix checks from throwing on a
            ' one-character entry.
            If sInvoiceNumber.Length < 2 Then
                sInvoiceNumber = "0" & sInvoiceNumber
            End If

            ' When ft_curr_UniId is 1, a VK-prefixed number is rejected, and the entry is left
            ' selected for correction.
            If ParentTableCM.Current("ft_curr_UniId") = 1 And _
                (sInvoiceNumber.Substring(0, 2) = "vk" Or sInvoiceNumber.Substring(0, 2) = "VK") Then
                MsgBox("Forintban fizetett repjegyhez belföldi számlát kell rendelni.", MsgBoxStyle.Information, "Hiba")
                inv_Number.Text = sInvoiceNumber
                inv_Number.SelectAll()
                inv_Number.Focus()
                inv_MakeOutDate.ValueIsDbNull = True
                InvoiceBTN.Enabled = False
                Exit Sub
            End If

            ' A number without the expected prefix is read as an integer and rebuilt as the prefix
            ' plus six digits. With ft_curr_UniId 1, "123" becomes "VB000123" and non-numeric text
            ' becomes "VB000000". Other currencies get "VK" the same way, and entries that already
            ' carry the prefix are kept as typed.
            If ParentTableCM.Current("ft_curr_UniId") = 1 Then
                If Not sInvoiceNumber.Substring(0, 2) = "vb" And Not sInvoiceNumber.Substring(0, 2) = "VB" Then
                    Try
                        iInvNum = CType(sInvoiceNumber, Integer)
                    Catch ex As Exception
                        iInvNum = 0
                    End Try
                    sPrefix = "VB" & Format(iInvNum, "000000")
                    sInvoiceNumber = sPrefix
                End If
            Else
                If Not sInvoiceNumber.Substring(0, 2) = "vk" And Not sInvoiceNumber.Substring(0, 2) = "VK" Then
                    Try
                        iInvNum = CType(sInvoiceNumber, Integer)
                    Catch ex As Exception
                        iInvNum = 0
                    End Try
                    sPrefix = "VK" & Format(iInvNum, "000000")
                    sInvoiceNumber = sPrefix
                End If
            End If

            ' The search window runs from dMakeOutDate to one second before the same moment a year
            ' later.
            dStartDate = CType(dMakeOutDate, Date).AddYears(1)
            dStartDate = dStartDate.AddSeconds(-1)

            Dim oTable As New DataTable()
            ' Only invoices with no inv_StornoDate match, and if several rows come back, the first
            ' one is used.
            sSQL = "select inv_UniId, inv_Number, inv_MakeOutDate from istInvoice where inv_StornoDate IS NULL AND " & _
                    "inv_Number='" & sInvoiceNumber.Replace("'", "''") & _
                    "' AND inv_MakeOutDate BETWEEN " & Globals.Date2SqlStr(dMakeOutDate) & _
                    " AND " & Globals.Date2SqlStr(dStartDate)
            oTable = Globals.ExecuteReader(sSQL, Nothing, Nothing, False, Nothing, -1)


            If oTable.Rows.Count = 0 Then
                ' When nothing is found, the message is written into the number box itself and
                ' selected, so typing replaces it.
                inv_Number.Text = "Számla nem található"
                inv_Number.SelectAll()
                inv_Number.Focus()
                inv_MakeOutDate.ValueIsDbNull = True
                InvoiceBTN.Enabled = False
            Else
                ' The invoice id goes into the bound current row, which is where
                ' RefundButton_Click later reads ft_inv_UniId.
                ParentTableCM.Current("ft_inv_UniId") = oTable.Rows(0).Item(0)
                inv_Number.Text = oTable.Rows(0).Item(1)
                inv_MakeOutDate.Value = oTable.Rows(0).Item(2)
                InvoiceBTN.Enabled = True
            End If
        End If

    End Sub

#End Region

End Class
