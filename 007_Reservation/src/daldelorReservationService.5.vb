' Loads the active, non-generated reservation detail rows that belong to the current program and
' whose start and end days match this reservation into ReservationServiceDS.istReservationDetail.
' It then lists their names in n_resdet_Name in the table's own order. Picking a name copies the
' row at the same index into the form, looks up the accommodation's name and code, and reloads
' that accommodation's room types. ClearControls resets everything to fixed defaults. The name
' list must be built after the table is filled, because the combobox index is used directly as the
' row index.
#Region "Imports"
Imports CaltaVik.Utils
Imports CaltaVik.ClassFactory
Imports CaltaVik.EventArg
Imports CaltaVik.CustomException
Imports System.Data.Common
Imports System.Data.SqlClient
Imports System.Data.SqlTypes
Imports System.Windows.Forms
Imports CaltaVik.Constants
#End Region

Partial Public Class daldelorReservationService
    Inherits CaltaVik.DataForm

    Private Const SQL_RESERVATIONDETAIL_SELECT As String = "SELECT DISTINCT resdet_Name, resdet_client_TechId, resdet_PriceGross, resdet_DateFrom, resdet_DateTo, resdet_realizeservice_TechId, resdet_accom_UniId, resdet_Margin, resdet_PriceVAT, resdet_unittype_UniId, resdet_Person, resdet_Amount, resdet_PriceSum, resdet_supply_UniId, resdet_BrokeragePercentBit, resdet_DiscountPercentBit, resdet_DiscountPercent, resdet_BrokeragePercent, resdet_Discount, resdet_Brokerage, resdet_SupplyPrice, resdet_Invoiceable, resdet_Insured, resdet_accomroomtype_UniId, resdet_supplycurr_UniId, resdet_ForeignName FROM istReservationDetail, istReservation WHERE resdet_SysActive=1 AND resdet_Generated=0 AND resdet_res_TechId=res_TechId AND dbo.GetDateOnly(resdet_DateFrom)=dbo.GetDateOnly(@res_DateFrom) AND dbo.GetDateOnly(resdet_DateTo)=dbo.GetDateOnly(@res_DateTo) AND res_program_UniId=@res_program_UniId"
    Private Const SQL_GET_ACCOMODATION As String = "SELECT accom_Name, accom_Code FROM istAccomodation WHERE accom_SysActive=1 AND accom_UniId=@accom_UniId"
    Private Const SQL_GET_DEFAULT_REALSERV_TECHID As String = "SELECT center_Default_realserv_TechId FROM istCenter WHERE center_SysActive=1"

    Private Sub FillReservationDetailTable()
        ' Fill adds rows to whatever the table already holds, because nothing here empties it
        ' first.
        Dim da As New SqlDataAdapter(SQL_RESERVATIONDETAIL_SELECT, Connection)
        da.SelectCommand.Parameters.Add("@res_DateFrom", res_DateFrom)
        da.SelectCommand.Parameters.Add("@res_DateTo", res_DateTo)
        da.SelectCommand.Parameters.Add("@res_program_UniId", Me.prog_UniId)
        da.Fill(ReservationServiceDS.istReservationDetail)
    End Sub

    ''' <summary>
    ''' Returns the first active accommodation row for the id, or Nothing when none matches. The id
    ''' is written into the SQL text rather than bound as a parameter.
    ''' </summary>
    Private Function GetAccomodation(ByVal accom_UniId As Integer) As DataRow
        Dim tmpSQL As String
        Dim dt As DataTable

        tmpSQL = SQL_GET_ACCOMODATION
        tmpSQL = tmpSQL.Replace("@accom_UniId", accom_UniId)

        dt = CaltaVik.Globals.ExecuteReader(tmpSQL, Connection, Nothing, False, Nothing, -1)

        If dt.Rows.Count > 0 Then
            Return dt.Rows.Item(0)
        Else
            Return Nothing
        End If
    End Function

    ''' <summary>
    ''' Uses the combobox SelectedIndex as the row index into istReservationDetail, so both must
    ''' list the rows in the same order. It does nothing when the table is empty or nothing is
    ''' selected (index -1), and the controls then keep their previous values.
    ''' </summary>
    Private Sub FillControls()
        Dim r As DataRow
        Dim cur_row As DataRow
        Dim index As Integer

        index = n_resdet_Name.SelectedIndex
        If ReservationServiceDS.istReservationDetail.Rows.Count > 0 AndAlso index > -1 Then
            cur_row = ReservationServiceDS.istReservationDetail.Rows.Item(index)

            Me.c_client_Name.Text = client_Name
            Me.n_resdet_realizeservice_TechId.SelectedValue = cur_row.Item("resdet_realizeservice_TechId")

            ' The cell value is converted to Integer when passed, because GetAccomodation takes an
            ' Integer parameter.
            r = GetAccomodation(cur_row.Item("resdet_accom_UniId"))

            If Not r Is Nothing Then
                Me.c_accom_Name.Text = r.Item("accom_Name")
                Me.c_accom_Code.Text = r.Item("accom_Code")
            Else
                Me.c_accom_Name.Text = ""
                Me.c_accom_Code.Text = ""
            End If

            Me.n_resdet_PriceGross.Value = cur_row.Item("resdet_PriceGross")
            Me.n_resdet_Margin.Value = cur_row.Item("resdet_Margin")
            Me.n_resdet_PriceVAT.Value = cur_row.Item("resdet_PriceVAT")
            Me.n_resdet_unittype_UniId.SelectedValue = cur_row.Item("resdet_unittype_UniId")
            Me.n_resdet_Person.Value = cur_row.Item("resdet_Person")
            Me.n_resdet_Amount.Value = cur_row.Item("resdet_Amount")
            Me.n_resdet_PriceSum.Value = cur_row.Item("resdet_PriceSum")
            ' The accommodation and client ids are kept in form fields rather than controls.
            ' ClearControls sets both back to 0.
            Me.resdet_accom_UniId = cur_row.Item("resdet_accom_UniId")
            Me.resdet_client_TechId = cur_row.Item("resdet_client_TechId")
            Me.n_resdet_supply_UniId.SelectedValue = cur_row.Item("resdet_supply_UniId")
            Me.resdet_BrokeragePercentBit.Checked = cur_row.Item("resdet_BrokeragePercentBit")
            Me.resdet_DiscountPercentBit.Checked = cur_row.Item("resdet_DiscountPercentBit")
            Me.n_resdet_DiscountPercent.Value = cur_row.Item("resdet_DiscountPercent")
            Me.n_resdet_BrokeragePercent.Value = cur_row.Item("resdet_BrokeragePercent")
            Me.n_resdet_Discount.Value = cur_row.Item("resdet_Discount")
            Me.n_resdet_Brokerage.Value = cur_row.Item("resdet_Brokerage")
            Me.n_resdet_SupplyPrice.Value = cur_row.Item("resdet_SupplyPrice")
            Me.resdet_Invoiceable.Checked = cur_row.Item("resdet_Invoiceable")
            Me.resdet_Insured.Checked = cur_row.Item("resdet_Insured")
            Me.n_resdet_accomroomtype_UniId.SelectedValue = cur_row.Item("resdet_accomroomtype_UniId")
            Me.n_resdet_supplycurr_UniId.SelectedValue = cur_row.Item("resdet_supplycurr_UniId")
            Me.c_resdet_ForeignName.Text = cur_row.Item("resdet_ForeignName")
            Me.currinfo.SelectedValue = CurrencyId

            ' The room type table is emptied before it is reloaded, so the list holds only this
            ' accommodation's room types.
            Me.ReservationServiceDS.istRoomType.Clear()

            ' Builds each display name from the room type name, the bed and extra-bed counts and
            ' the attribute. Bed 2, ExtraBed 1 and attribute "balcony" give "<name> (2+1)
            ' balcony".
            AddAssistantView("SELECT accomroomtype_UniId, roomtype_Name + ' (' + CAST(accomroomtype_Bed as nvarchar(15)) + '+' + CAST(accomroomtype_ExtraBed as nvarchar(15))+ ') ' + accomroomtype_Attribute AS roomtype_Name, roomtype_Code, accomroomtype_accom_UniId FROM istAccomRoomType, istRoomType WHERE roomtype_SysActive = 1 AND roomtype_UniId = accomroomtype_roomtype_UniId AND accomroomtype_accom_UniId = " & cur_row.Item("resdet_accom_UniId").ToString & " ORDER BY roomtype_Name", Me.ReservationServiceDS.istRoomType, 0, "--- Üres ---", "", 0)

            cur_row = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Resets the form to fixed defaults: unit type 5, person count and amount 1, supply currency
    ''' 1, and all four checkboxes ticked. Prices, discounts and brokerage are set to 0.
    ''' </summary>
    Private Sub ClearControls()
        Me.n_resdet_Name.Text = ""
        ' Setting the index to -1 can raise SelectedValueChanged. FillControls then exits through
        ' its index > -1 guard.
        Me.n_resdet_Name.SelectedIndex = -1
        Me.c_client_Name.Text = client_Name
        Me.n_resdet_realizeservice_TechId.SelectedValue = 0
        Me.c_accom_Name.Text = ""
        Me.c_accom_Code.Text = ""
        Me.n_resdet_PriceGross.Value = 0
        Me.n_resdet_Margin.Value = 0
        Me.n_resdet_PriceVAT.Value = 0
        Me.n_resdet_unittype_UniId.SelectedValue = 5
        Me.n_resdet_Person.Value = 1
        Me.n_resdet_Amount.Value = 1
        Me.n_resdet_PriceSum.Value = 0
        Me.resdet_accom_UniId = 0
        Me.resdet_client_TechId = 0
        Me.n_resdet_supply_UniId.SelectedValue = 0
        Me.resdet_BrokeragePercentBit.Checked = True
        Me.resdet_DiscountPercentBit.Checked = True
        Me.n_resdet_DiscountPercent.Value = 0
        Me.n_resdet_BrokeragePercent.Value = 0
        Me.n_resdet_Discount.Value = 0
        Me.n_resdet_Brokerage.Value = 0
        Me.n_resdet_SupplyPrice.Value = 0
        Me.resdet_Invoiceable.Checked = True
        Me.resdet_Insured.Checked = True
        Me.n_resdet_accomroomtype_UniId.SelectedValue = 0
        Me.n_resdet_supplycurr_UniId.SelectedValue = 1
        Me.c_resdet_ForeignName.Text = ""
        Me.ReservationServiceDS.istRoomType.Clear()

        ' Runs after resdet_accom_UniId has been reset to 0, so room types are filtered on
        ' accommodation id 0.
        AddAssistantView("SELECT accomroomtype_UniId, roomtype_Name + ' (' + CAST(accomroomtype_Bed as nvarchar(15)) + '+' + CAST(accomroomtype_ExtraBed as nvarchar(15))+ ') ' + accomroomtype_Attribute AS roomtype_Name, roomtype_Code, accomroomtype_accom_UniId FROM istAccomRoomType, istRoomType WHERE roomtype_SysActive = 1 AND roomtype_UniId = accomroomtype_roomtype_UniId AND accomroomtype_accom_UniId = " & Me.resdet_accom_UniId.ToString & " ORDER BY roomtype_Name", Me.ReservationServiceDS.istRoomType, 0, "--- Üres ---", "", 0)

        Me.n_resdet_accomroomtype_UniId.SelectedValue = 0
        Me.currinfo.SelectedValue = CurrencyId

    End Sub

    ''' <summary>
    ''' Clearing Items first keeps reloads from adding duplicate names. Items are added in table
    ''' order, so item i matches row i, which FillControls relies on.
    ''' </summary>
    Private Sub FillResdetNameCombobox()
        Dim r As DataRow

        n_resdet_Name.Items.Clear()

        For Each r In ReservationServiceDS.istReservationDetail
            n_resdet_Name.Items.Add(r.Item("resdet_Name"))
        Next
    End Sub

    ''' <summary>
    ''' Converts the scalar read from the active center row to Integer with CInt.
    ''' </summary>
    Private Function GetDefaultRealserv_TechId() As Integer
        Return CInt(CaltaVik.Globals.ExecuteScalar(SQL_GET_DEFAULT_REALSERV_TECHID, Connection, False))
    End Function

    ''' <summary>
    ''' Each selection change re-reads the accommodation and room types from the database through
    ''' FillControls.
    ''' </summary>
    Private Sub n_resdet_Name_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles n_resdet_Name.SelectedValueChanged
        FillControls()
    End Sub

    Private Sub ClearBTN_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClearBTN.Click
        ClearControls()
    End Sub
End Class
