' City editing form: initialization sets up search columns, the city data source and lookup lists
' of active countries, regions and counties, and a country combo box then narrows the cities
' through the parent view's row filter.
Imports CaltaVik.db_Functions
Imports System.Data.SqlClient


Partial Public Class daldelorCity

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub daldelorCity__InitializeDataForm() Handles Me._InitializeDataForm

        ' The three arrays match by position (header, column, width), so city_UniId gets width 0.
        InitSearch(New String() _
         {"ID", _
          "Város neve", _
          "Irányítószám" _
         }, _
         New String() _
         {"city_UniId", _
          "city_Name", _
          "city_PostCode" _
         }, _
         New Short() {0, 300, 100} _
        )

        SetNaviButtons(True, False, False, False, True, False, True)

        SetParentDataSource(Me.CityDA, "city_Name", "city_SysActive=1")

        AddAssistantView("SELECT country_UniId, country_NameHun FROM istCountry WHERE country_SysActive=1 ORDER BY country_NameHun", CityDS1.istCountry, "--- Üres ---", 1)
        AddAssistantView("SELECT region_UniId, region_Name FROM istRegion WHERE region_SysActive=1 ORDER BY region_Name", CityDS1.istRegion, "--- Üres ---", 1)
        AddAssistantView("SELECT countyhun_UniId, countyhun_Name FROM istCountyHUN WHERE countyhun_SysActive=1 ORDER BY countyhun_Name", CityDS1.istCountyHUN, "--- Üres ---", 1)

    End Sub

    Private Sub CountryFilterCB_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CountryFilterCB.SelectedIndexChanged
        If CountryFilterCB.SelectedValue <> 0 Then
            ' For example, a selected value of 5 gives the filter "country_UniId = 5".
            ParentView.RowFilter = "country_UniId = " & CountryFilterCB.SelectedValue.ToString
        Else
            ' Zero means no country, so the filter is cleared and every city in the view shows.
            ParentView.RowFilter = ""
        End If
    End Sub


    Private Sub daldelorCity_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Zero is the value the change handler treats as no country filter.
        CountryFilterCB.SelectedValue = 0
    End Sub
End Class
