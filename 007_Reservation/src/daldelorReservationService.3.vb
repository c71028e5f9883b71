' A reservation-detail dialog takes a currency manager positioned on one reservation-detail row,
' plus the program, currency, dates and client name passed to the constructor. On load it copies
' that row's columns into the form controls and loads the room types for the row's accommodation.
' It then decides which controls are editable from three inputs: the several flag, whether the row
' is generated or tied to a program service, and access checks. A program whose catalog id is
' positive locks the name and supply price last, so that lock overrides the earlier enabling.
Imports CaltaVik.Constants
Imports CaltaVik.Finder_AccomodationV2
Imports CALSARO.LanguageTools
Partial Public Class daldelorReservationService
    Inherits CaltaVik.DataForm
    Private Const SQL_GET_CATALOG_UNIID As String = "SELECT prog_catalog_UniId FROM istProgram WHERE prog_UniId=@prog_UniId"
    ''' <summary>
    ''' When true, it makes the core fields editable even for rows linked to a program service, and
    ''' the brokerage controls editable without access check 93.
    ''' </summary>
    Private Several As Boolean = False
    ''' <summary>
    ''' Filled from the current row during load and used as the filter for the room-type query, so
    ''' it must be set before that query runs.
    ''' </summary>
    Private resdet_accom_UniId As Integer = 0
    Private resdet_client_TechId As Integer = 0
    Private SaveBtn As Boolean = False

    ''' <summary>
    ''' Every argument is stored before InitializeComponent runs, so the values are already in place
    ''' when the Load handler reads them.
    ''' </summary>
    Public Sub New(ByVal ResDetCM As CurrencyManager, ByVal Several As Boolean, ByVal ResDet_State As CaltaVik.Enums.FormStates, ByVal CurrencyId As Integer, ByVal prog_UniId As Integer, ByVal res_DateFrom As Date, ByVal res_DateTo As Date, ByVal client_Name As String)
        MyBase.New(0, CaltaVik.Enums.FormTypes.Detail)
        Me.ResDetCM = ResDetCM
        Me.Several = Several
        Me.ResDet_State = ResDet_State
        Me.CurrencyId = CurrencyId
        Me.prog_UniId = prog_UniId
        Me.res_DateFrom = res_DateFrom
        Me.res_DateTo = res_DateTo
        Me.client_Name = client_Name
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Returns 0 when CurrencyId is 1 and 2 for any other currency id.
    ''' </summary>
    Private Function GetDigit() As Byte
        If CurrencyId = 1 Then
            Return 0
        End If
        Return 2
    End Function

    Private Sub daldelorReservationService_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        FillReservationDetailTable()
        Dim catalog_UniId As Integer
        Dim sql As String
        With ResDetCM
            FillResdetNameCombobox()
            If ResDet_State = CaltaVik.Enums.FormStates.Edit Then
                ' Only edit mode shows the stored name; any other state starts with an empty name.
                n_resdet_Name.Text = .Current("resdet_Name")
            Else
                n_resdet_Name.Text = ""
            End If
            c_client_Name.Text = .Current("client_Name")
            ' A stored realize-service id of zero or below counts as unset, so the default value
            ' is selected instead.
            If .Current("resdet_realizeservice_TechId") <= 0 Then
                n_resdet_realizeservice_TechId.SelectedValue = GetDefaultRealserv_TechId()
            Else
                n_resdet_realizeservice_TechId.SelectedValue = .Current("resdet_realizeservice_TechId")
            End If
            c_accom_Name.Text = .Current("accom_Name")
            c_accom_Code.Text = .Current("accom_Code")
            n_resdet_PriceGross.Value = .Current("resdet_PriceGross")
            n_resdet_Margin.Value = .Current("resdet_Margin")
            n_resdet_PriceVAT.Value = .Current("resdet_PriceVAT")
            n_resdet_unittype_UniId.SelectedValue = .Current("resdet_unittype_UniId")
            n_resdet_Person.Value = .Current("resdet_Person")
            n_resdet_Amount.Value = .Current("resdet_Amount")
            n_resdet_PriceSum.Value = .Current("resdet_PriceSum")
            ' This must come before the room-type query below, because the query filters by this
            ' id.
            Me.resdet_accom_UniId = .Current("resdet_accom_UniId")
            Me.resdet_client_TechId = .Current("resdet_client_TechId")
            n_resdet_supply_UniId.SelectedValue = .Current("resdet_supply_UniId")
            resdet_BrokeragePercentBit.Checked = .Current("resdet_BrokeragePercentBit")
            resdet_DiscountPercentBit.Checked = .Current("resdet_DiscountPercentBit")
            n_resdet_DiscountPercent.Value = .Current("resdet_DiscountPercent")
            n_resdet_BrokeragePercent.Value = .Current("resdet_BrokeragePercent")
            n_resdet_Discount.Value = .Current("resdet_Discount")
            n_resdet_Brokerage.Value = .Current("resdet_Brokerage")
            n_resdet_SupplyPrice.Value = .Current("resdet_SupplyPrice")
            resdet_Invoiceable.Checked = .Current("resdet_Invoiceable")
            resdet_Insured.Checked = .Current("resdet_Insured")
            ' Clearing first keeps room types from an earlier load out of the list.
            Me.ReservationServiceDS.istRoomType.Clear()
            ' The four-value array matches the four selected columns and gives an extra entry with
            ' key 0. Loading the list here, before the selection below, lets a stored room type of
            ' 0 or a valid id match an item.
            Me.AddAssistantView("SELECT accomroomtype_UniId, roomtype_Name + ' (' + CAST(accomroomtype_Bed as nvarchar(15)) + '+' + CAST(accomroomtype_ExtraBed as nvarchar(15))+ ') ' + accomroomtype_Attribute AS roomtype_Name, roomtype_Code, accomroomtype_accom_UniId FROM istAccomRoomType, istRoomType WHERE roomtype_SysActive = 1 AND roomtype_UniId = accomroomtype_roomtype_UniId AND accomroomtype_accom_UniId = " & resdet_accom_UniId.ToString() & " ORDER BY roomtype_Name", Me.ReservationServiceDS.istRoomType, New Object() {0, "--- Üres ---", "", 0})
            n_resdet_accomroomtype_UniId.SelectedValue = .Current("resdet_accomroomtype_UniId")
            n_resdet_supplycurr_UniId.SelectedValue = .Current("resdet_supplycurr_UniId")
            c_resdet_ForeignName.Text = .Current("resdet_ForeignName")
            currinfo.SelectedValue = CurrencyId
            resdet_DateFrom.Value = .Current("resdet_DateFrom")
            resdet_DateTo.Value = .Current("resdet_DateTo")
        End With
        ' The core fields open only for a non-generated row that either has no program service (id
        ' 0) or is in several mode. For example, a non-generated row with progserv id 5 stays
        ' locked unless several is true.
        If (Several Or ResDetCM.Current("resdet_progserv_UniId") = 0) And Not ResDetCM.Current("resdet_Generated") Then
            n_resdet_Name.Enabled = True
            c_resdet_ForeignName.Enabled = True
            n_resdet_realizeservice_TechId.Enabled = True
            n_resdet_PriceGross.Enabled = True
            n_resdet_Margin.Enabled = True
            n_resdet_unittype_UniId.Enabled = True
            n_resdet_Person.Enabled = True
            n_resdet_Amount.Enabled = True
            AccomodationBTN.Enabled = True
            ClientBTN.Enabled = True
            n_resdet_supply_UniId.Enabled = True
            n_resdet_SupplyPrice.Enabled = True
            n_resdet_supplycurr_UniId.Enabled = True
            resdet_Insured.Enabled = True
            resdet_Invoiceable.Enabled = True
            n_resdet_accomroomtype_UniId.Enabled = True
        End If
        ' Generated rows keep their discount and brokerage controls locked and skip the catalog
        ' check entirely.
        If ResDetCM.Current("resdet_Generated") Then
            n_resdet_Discount.Enabled = False
            n_resdet_DiscountPercent.Enabled = False
            resdet_DiscountPercentBit.Enabled = False
            n_resdet_Brokerage.Enabled = False
            n_resdet_BrokeragePercent.Enabled = False
            resdet_BrokeragePercentBit.Enabled = False
        Else
            resdet_DiscountPercentBit.Enabled = CaltaVik.Globals.GetAccess(76, Nothing)
            n_resdet_SupplyPrice.Enabled = CaltaVik.Globals.GetAccess(96, Nothing)
            ' The percent checkbox decides which discount control is editable: the percent field
            ' when it is checked, the amount field when it is not. The other control keeps
            ' whatever state the designer gave it.
            If resdet_DiscountPercentBit.Checked Then
                n_resdet_DiscountPercent.Enabled = CaltaVik.Globals.GetAccess(76, Nothing)
            Else
                n_resdet_Discount.Enabled = CaltaVik.Globals.GetAccess(76, Nothing)
            End If
            resdet_BrokeragePercentBit.Enabled = Several Or CaltaVik.Globals.GetAccess(93, Nothing)
            If resdet_BrokeragePercentBit.Checked Then
                n_resdet_BrokeragePercent.Enabled = Several Or CaltaVik.Globals.GetAccess(93, Nothing)
            Else
                n_resdet_Brokerage.Enabled = Several Or CaltaVik.Globals.GetAccess(93, Nothing)
            End If
            ' This runs after the supply-price access check, so a catalog id above 0 disables the
            ' name, supply price and clear button even when that access was granted.
            sql = SQL_GET_CATALOG_UNIID
            sql = sql.Replace("@prog_UniId", CStr(prog_UniId))
            catalog_UniId = CaltaVik.Globals.ExecuteScalar(sql, Connection, False)
            If catalog_UniId > 0 Then
                n_resdet_Name.Enabled = False
                n_resdet_SupplyPrice.Enabled = False
                ClearBTN.Enabled = False
            End If
        End If
    End Sub
End Class
