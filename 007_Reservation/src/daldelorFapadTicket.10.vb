' Backs a ticket form whose header row, reached through ParentTableCM, is kept in step with its
' segment, fare and passenger data. RecalculateRoute and RecalculateFareTotals write derived
' route, segment count and fare totals into that header row. The supplier button either opens the
' supplier record already linked to the ticket or creates a new, prefilled one for the airline's
' supplier client. It sets inGenerateSupplier first, and the _Refresh handler consumes and clears
' that flag when it reloads the supplier number fields from the database.
Partial Public Class daldelorFapadTicket
    Inherits CaltaVik.DataForm

#Region " Private Methods "

    ''' <summary>
    ''' Walks the segments in view order, adding each departure code followed by "-&gt;". When a
    ''' segment does not start where the previous one arrived, the previous arrival and a comma are
    ''' inserted first. For example, A→B then C→D gives "A-&gt;B," then "C-&gt;", finished as
    ''' "A-&gt;B,C-&gt;D", while A→B then B→C gives "A-&gt;B-&gt;C".
    ''' </summary>
    Private Sub RecalculateRoute()
        If SegmentView.Count > 0 Then
            Dim Route As String = ""
            Dim PrevRec, Rec As DataRowView
            Dim i As Integer = 0
            For Each Rec In SegmentView
                If i > 0 Then
                    If PrevRec("arrivalairport_Code") <> Rec("departureairport_Code") Then
                        Route += PrevRec("arrivalairport_Code") + ","
                    End If
                End If
                Route += Rec("departureairport_Code") + "->"
                PrevRec = Rec
                i = i + 1
            Next
            ' Rec is declared outside the loop, so it still holds the last segment here, and its
            ' arrival closes the route.
            Route += Rec("arrivalairport_Code")

            ParentTableCM.Current("fp_Route") = Route
        Else
            ' With no segments the route is cleared, but the segment count below is still written
            ' (as 0).
            ParentTableCM.Current("fp_Route") = ""
        End If
        ParentTableCM.Current("fp_Segments") = SegmentView.Count
        ' Pushes the edited header values out to the bound controls.
        ParentTableCM.Refresh()
    End Sub

    Private Sub RecalculateFareTotals()

        ' Header totals are zeroed first because the loop only adds to them.
        ParentTableCM.Current("fp_GTotal") = 0
        ParentTableCM.Current("fp_TAX") = 0
        ParentTableCM.Current("fp_ServiceFee") = 0
        Dim FRec As DataRowView
        For Each FRec In FareView
            ' Counts matching rows in the whole passenger table. A fare type with no passengers
            ' gets 0 and so adds nothing to the header totals.
            FRec("fpfare_Num") = FapadTicketDS1.istFapadTicketPassenger.Select("fppass_Type='" + FRec("fpfare_Type") + "'").Length
            ' Per-passenger total. For example, base 10000, tax 2000 and fee 500 give 12500, and
            ' with 2 passengers the grand total grows by 25000, the tax by 4000 and the fee by
            ' 1000.
            FRec("fpfare_Total") = FRec("fpfare_BaseFare") + FRec("fpfare_TAX") + FRec("fpfare_ServiceFee")
            ParentTableCM.Current("fp_TAX") += (FRec("fpfare_TAX") * FRec("fpfare_Num"))
            ParentTableCM.Current("fp_ServiceFee") += (FRec("fpfare_ServiceFee") * FRec("fpfare_Num"))
            ParentTableCM.Current("fp_GTotal") += (FRec("fpfare_Total") * FRec("fpfare_Num"))
        Next
        ParentTableCM.Refresh()
    End Sub

    ''' <summary>
    ''' One list of three codes (A, C, I) feeds both the passenger type and fare type combos. These
    ''' are the values compared by the passenger filter in RecalculateFareTotals.
    ''' </summary>
    Private Sub InitializeManualCombos()
        ' utas státusza
        Dim ItemList As New ArrayList
        ItemList.Add(New CaltaVik.ComboBoxItem("Felnőtt", "A"))
        ItemList.Add(New CaltaVik.ComboBoxItem("Gyerek", "C"))
        ItemList.Add(New CaltaVik.ComboBoxItem("Infant", "I"))
        fppass_Type.DataSource = ItemList
        fppass_Type.DisplayMember = "Name"
        fppass_Type.ValueMember = "Value"
        fpfare_Type.DataSource = ItemList
        fpfare_Type.DisplayMember = "Name"
        fpfare_Type.ValueMember = "Value"
    End Sub

    ''' <summary>
    ''' Returns the active city name for a postcode, doubling single quotes in the input. It gives
    ''' an empty string when the query returns Nothing.
    ''' </summary>
    Private Function GetCityNameByZip(ByVal zip As String) As String
        Dim sel As String
        sel = "SELECT city_Name FROM istCity WHERE city_SysActive=1 AND city_PostCode='" + Replace(zip, "'", "''") + "'"
        Dim s As String
        s = CType(CaltaVik.Globals.ExecuteScalar(sel, Connection, False), String)
        Return CType(IIf(IsNothing(s), "", s), String)
    End Function

#End Region

    Private Sub daldelorFapadTicket__BeforeSearch() Handles Me._BeforeSearch

        ' Mono: the list grid is left before it is unbound (left unbound, it failed).
        UnbindList(DataGrid1, TabControl1)

    End Sub

    Private Sub SupplierButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SupplierButton.Click
        ' A positive supp_UniId means a supplier record is already linked, so it is opened for
        ' editing instead of creating another.
        If CInt(ParentTableCM.Current("supp_UniId")) > 0 Then
            inGenerateSupplier = True
            Dim Form As New Finance.daldelorSupplier(CInt(ParentTableCM.Current("supp_UniId")), CaltaVik.Enums.FormTypes.Edit)
            CType(MdiParent, Object).FormBirth(Form, Me)
        Else
            If CInt(ParentTableCM.Current("fp_airline_UniId")) = 0 Then
                MsgBox("Szállítói számla csak akkor generálható, ha a légitársaság be van állítva.", MsgBoxStyle.Exclamation, Me.Text)
                Return
            End If
            Dim sel As String
            sel = "SELECT client_UniId FROM istClient WHERE client_SysActive=1 AND client_Supplier=1 AND client_airline_UniId=" + CInt(ParentTableCM.Current("fp_airline_UniId")).ToString
            Dim client_UniId As Integer
            client_UniId = CType(CaltaVik.Globals.ExecuteScalar(sel, Connection, False), Integer)
            ' An id of zero or less means the airline has no active supplier client, so no record
            ' is created.
            If client_UniId <= 0 Then
                MsgBox("A légitársaság nem szerepel szállítóként a partnernyilvántartásban.", MsgBoxStyle.Exclamation, Me.Text)
                Return
            End If

            ' Set before the form opens so that the next _Refresh reloads the supplier fields
            ' linked to this ticket.
            inGenerateSupplier = True
            ' új számla tétel felvitelének megnyitása
            Dim Form As New Finance.daldelorSupplier(CaltaVik.Enums.SupplierType.Normal, CaltaVik.Enums.FormTypes.Edit)
            CType(MdiParent, Object).FormBirth(Form, Me)
            ' tranzit tábla töltöttségének beállítása
            Form.NavigatorEvents(New CaltaVik.EventArgs.NavigatorEventTypeEventArg(CaltaVik.Enums.NavigatorEventTypes.Append, CaltaVik.Enums.NavigatorButtons.BtnAppend))
            Form.ParentTableCM.Current.Item("supp_paymode_UniId") = CInt(ParentTableCM.Current("fp_paymode_UniId"))
            Form.ParentTableCM.Current.Item("supp_office_UniId") = CInt(CType(MdiParent, Object).OfficeTechID_Client)
            Form.ParentTableCM.Current.Item("supp_user_UniId") = CInt(CType(MdiParent, Object).User_Logged.UniId)
            Form.ParentTableCM.Current.Item("supp_client_UniId") = client_UniId
            Form.ParentTableCM.Current.Item("supp_OriginalNumber") = ""
            Form.ParentTableCM.Current.Item("supp_Name") = CType(CaltaVik.Globals.ExecuteScalar("SELECT client_Name FROM istClient WHERE client_UniId=" + client_UniId.ToString, Connection, False), String)
            ' Címadatok beállítása
            Dim AG As New CaltaVik.AvailGrid
            AG.ForeignTable = "istClient"
            AG.ForeignId = CType(CaltaVik.Globals.ExecuteScalar("SELECT client_TechId FROM istClient WHERE client_UniId=" + client_UniId.ToString, Connection, False), Integer)
            AG.LoadData()
            Form.ParentTableCM.Current.Item("supp_PostCode") = AG.GetAddress(CaltaVik.Avail.AddressType.Post).PostCode
            Form.ParentTableCM.Current.Item("supp_City") = AG.GetAddress(CaltaVik.Avail.AddressType.Post).City
            Form.ParentTableCM.Current.Item("supp_Address") = AG.GetAddress(CaltaVik.Avail.AddressType.Post).Address
            Form.ParentTableCM.Current.Item("supp_country_UniId") = CaltaVik.Globals.ExecuteScalar("SELECT client_country_UniId FROM istClient WHERE client_UniId=" + client_UniId.ToString, Connection, False)
            Form.ParentTableCM.Current.Item("supp_MakeOutDate") = Today
            Form.ParentTableCM.Current.Item("supp_OriginalMakeOutDate") = Today
            Form.ParentTableCM.Current.Item("supp_DeadlineDate") = Today
            ' Gross and net price both take the ticket's grand total.
            Form.ParentTableCM.Current.item("supp_Price") = ParentTableCM.Current("fp_GTotal")
            Form.ParentTableCM.Current.item("supp_vat_UniId") = 8
            Form.ParentTableCM.Current.item("supp_NetPrice") = ParentTableCM.Current("fp_GTotal")
            Form.ParentTableCM.Current.item("supp_MainPassanger") = ParentTableCM.Current("fp_BookerName")
            Form.ParentTableCM.Current.item("supp_CommentHeader") = ParentTableCM.Current("fp_LCC")
            ' This back-link is what the _Refresh query searches on.
            Form.ParentTableCM.Current.item("supp_fp_UniId") = CInt(ParentTableCM.Current("fp_UniId"))
            Form.ParentTableCM.Refresh()
            Form.SetClientFields()
            Form.n_supp_Price.Focus()
        End If
    End Sub

    Private Sub daldelorFapadTicket__Refresh(ByVal Sender As System.Object, ByVal e As CaltaVik.EventArgs.InsertEventArg) Handles Me._Refresh

        ' Does nothing unless a supplier action started from this form, so ordinary refreshes skip
        ' the query.
        If inGenerateSupplier Then
            ' számlaszám adatok beállítása
            Dim sel As String
            ' Only supplier rows whose storno link is 0 are taken into account.
            sel = "SELECT supp_UniId, supp_Number, supp_MakeOutDate FROM istSupplier WHERE supp_supp_UniId_Storno=0 AND supp_fp_UniId="

            Dim Tbl As DataTable
            Dim id As Integer
            id = ParentTableCM.Current("fp_UniId")
            Tbl = CaltaVik.Globals.ExecuteReader(sel + id.ToString, Connection, Nothing, False, Nothing, -1)

            ' If several rows match, only the first returned row is copied. With none, the fields
            ' are reset to 0, an empty string and a null date.
            If Tbl.Rows.Count > 0 Then
                ParentTableCM.Current("supp_UniId") = CType(Tbl.Rows(0).Item("supp_UniId"), Integer)
                ParentTableCM.Current("supp_Number") = CType(Tbl.Rows(0).Item("supp_Number"), String)
                ParentTableCM.Current("supp_MakeOutDate") = CType(Tbl.Rows(0).Item("supp_MakeOutDate"), Date)
            Else
                ParentTableCM.Current("supp_UniId") = 0
                ParentTableCM.Current("supp_Number") = ""
                ParentTableCM.Current("supp_MakeOutDate") = DBNull.Value
            End If
            ParentTableCM.Refresh()
            ' Cleared so that the reload happens once per supplier action.
            inGenerateSupplier = False
        End If
    End Sub

End Class
