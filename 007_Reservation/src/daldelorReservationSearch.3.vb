' Builds the reservation search form's criteria, running when the base data form raises its
' initialize event. It first loads the lookup tables into the search dataset, then adds one search
' row and fills in defaults: today's date from the database server, plus organizer and reseller
' client codes. The lookups must load first, because the organizer default is found in the client
' table they fill. The defaulted row is then committed and accepted, and currency managers for the
' program service and service price views are fetched last.
Imports C1.Win.C1Input
Partial Public Class daldelorReservationSearch
    Inherits CaltaVik.DataForm

#Region "  Form Code  "

#Region " Control Member Declaration  "

    Friend WithEvents Search_Organizer_TechId As System.Windows.Forms.ComboBox

    ''' <summary>
    ''' Currency managers for the two child views; they stay unset until the end of initialization.
    ''' </summary>
    Private WithEvents ServPriceCM As System.Windows.Forms.CurrencyManager
    Private WithEvents ProgServCM As System.Windows.Forms.CurrencyManager
#End Region

    Private Sub ReservationSearch__InitializeDataForm() Handles Me._InitializeDataForm
        'New data definitions
        AddAssistantView("SELECT dateint_UniId, dateint_Name, dateint_Value FROM istDateInterval WHERE dateint_SysActive = 1 ORDER BY dateint_Value", ReservationSearchDS.istDateInterval, "", -1)


        ' Lists only clients tied to a travel agency, through the join and the client_trag_UniId >
        ' 0 filter, so the organizer default below can only match such clients.
        AddAssistantView("SELECT client_UniId, client_TechId, client_Name, client_trag_UniId, client_organizer, client_OrganizerAgent, client_OrganizerConsignee, client_OrganizerMixed, trag_trag_UniId, client_Reseller, client_ResellerAgent, client_ResellerConsignee, client_ResellerMixed, trag_UID FROM istClient, istTravelAgency WHERE client_trag_UniId = trag_UniId AND client_trag_UniId > 0 AND client_SysActive = 1 ORDER BY client_Name", ReservationSearchDS.istClient, 0, 0, "--- Üres ---", 0, False, False, False, False, 0, False, False, False, False, 0, "")
        AddAssistantView("SELECT country_UniId, country_NameHun FROM istCountry WHERE country_SysActive = 1 ORDER BY country_NameHun", ReservationSearchDS.istCountry, "--- Üres ---", 1)
        AddAssistantView("SELECT region_UniId, region_Name FROM istRegion WHERE region_SysActive = 1 ORDER BY region_Name", ReservationSearchDS.istRegion, "--- Üres ---", 1)
        AddAssistantView("SELECT city_UniId, city_Name FROM istCity WHERE city_SysActive = 1 ORDER BY city_Name", ReservationSearchDS.istCity, "--- Üres ---", 1)
        AddAssistantView("SELECT progtype_UniId, progtype_Name FROM istProgramType WHERE progtype_SysActive = 1 ORDER BY progtype_Name", ReservationSearchDS.istProgramType, "--- Üres ---", 1)
        AddAssistantView("SELECT prog_UniId, prog_Name FROM istProgram WHERE prog_SysActive = 1 ORDER BY prog_Name", ReservationSearchDS.istProgram, "--- Üres ---", 1)
        AddAssistantView("SELECT acccat_UniId, acccat_Name FROM istAccomCategory WHERE acccat_SysActive = 1 ORDER BY acccat_Name", ReservationSearchDS.istAccomCategory, "--- Üres ---", 1)
        AddAssistantView("SELECT acctype_UniId, acctype_Name FROM istAccomType WHERE acctype_SysActive = 1 ORDER BY acctype_Name", ReservationSearchDS.istAccomType, "--- Üres ---", 1)
        AddAssistantView("SELECT accom_UniId, accom_Name FROM istAccomodation WHERE accom_SysActive = 1 ORDER BY accom_Name", ReservationSearchDS.istAccomodation, "--- Üres ---", 1)
        AddAssistantView("SELECT transtype_UniId, transtype_Name FROM istTransportType WHERE transtype_SysActive = 1", ReservationSearchDS.istTransportType, "--- Üres ---", -1)
        AddAssistantView("SELECT transdirection_UniId, transdirection_Name FROM istTransportDirection WHERE transdirection_SysActive = 1", ReservationSearchDS.istTransportDirection, "--- Üres ---", 1)
        AddAssistantView("SELECT posnumop_UniId, posnumop_Name, posnumop_Value FROM istPositionnumberOption WHERE posnumop_Value = 1 AND posnumop_SysActive = 1 ORDER BY posnumop_Number", ReservationSearchDS.istPositionNumberOption, "", -1)

        ParentView = New DataView(ReservationSearchDS.istSearch)
        ParentTableCM = BindingContext(ReservationSearchDS.istSearch)
        ' Creates the single criteria row; from here on Current points to it, and all defaults
        ' below are written into it.
        ParentTableCM.AddNew()
        ' The start date comes from the database server's clock, not the local machine's.
        ParentTableCM.Current.Item("Search_DateFrom") = CaltaVik.Globals.ExecuteScalar("SELECT GETDATE()", Nothing, False)
        Dim FindTechId As Integer
        'Search_Organizer_TechId élértékének beállítása
        Dim ClientRow As DataRow() = ReservationSearchDS.istClient.Select("client_trag_UniId = " + CaltaVik.Globals.ExecuteScalar("SELECT center_trag_UniId FROM istCenter WHERE center_SysActive = 1", Nothing, False).ToString())
        ' If no client belongs to the active center's travel agency, the organizer is left empty;
        ' otherwise the first matching row supplies the code.
        If ClientRow.Length > 0 Then
            ParentTableCM.Current.Item("Search_Organizer_TechId") = ClientRow(0)("client_TechId")
        End If
        'Search_Reseller_TechId élértékének beállítása              
        FindTechId = CInt(CaltaVik.Globals.ExecuteScalar("SELECT client_TechId FROM istClient, istOffice WHERE client_trag_UniId = office_Trag_UniId AND client_SysActive = 1 AND office_SysActive = 1 AND office_TechId = " + CObj(MdiParent).OfficeTechID_Client.ToString(), Nothing, False))
        ' An Integer compared with Nothing is compared with 0, so a result of 0 leaves the
        ' reseller unset.
        If FindTechId <> Nothing Then ParentTableCM.Current.Item("Search_ReSeller_TechId") = FindTechId
        ' Pushes the pending edits into the underlying row before its changes are accepted.
        ParentTableCM.EndCurrentEdit()
        ' Accepting changes makes the defaults the row's original values, so the row does not
        ' count as user-modified.
        ParentView(ParentTableCM.Position).Row.AcceptChanges()
        ' Makes bound controls re-read the row so the defaults appear on screen.
        ParentTableCM.Refresh()
        'Child binding
        ProgServCM = BindingContext(ProgramServiceView)
        ServPriceCM = BindingContext(ServicePriceView)
    End Sub
#End Region
End Class
