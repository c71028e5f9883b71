' Shows region records in a data form, where the init handler sets up search columns, navigation,
' active regions sorted by name and a list of active countries, and the country combo then narrows
' the shown regions by country.
Imports CaltaVik.CompUtil
Imports CaltaVik.SessionInfo
Imports System.Data.SqlDbType
Imports System.Data.Common
Imports System.Data.SqlClient
Imports System.ComponentModel


Public Class daldelorRegion

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub daldelorRegion__InitializeDataForm() Handles Me._InitializeDataForm
        Dim columns() As String = {"ID", "Régió neve", "Régió kód"}
        Dim bindings() As String = {"region_UniId", "region_Name", "region_Code"}
        Dim widths() As Short = {0, 300, 100}

        InitSearch(columns, bindings, widths)
        SetNaviButtons(True, False, False, False, True, False, True)
        SetParentDataSource(RegionDA, "region_Name", "region_SysActive=1")
        AddAssistantView("SELECT country_UniId, country_NameHun FROM istCountry WHERE country_SysActive=1 ORDER BY country_NameHun", RegionDS1.istCountry, "--- Üres ---", 1)
    End Sub

    Private Sub CountryFilterCB_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CountryFilterCB.SelectedIndexChanged
        ' A selected value of 0 clears the filter so every loaded region shows, while any other
        ' value, such as 5, keeps only rows matching "region_country_UniId = 5".
        If CountryFilterCB.SelectedValue <> 0 Then
            ParentView.RowFilter = "region_country_UniId = " & CountryFilterCB.SelectedValue.ToString
        Else
            ParentView.RowFilter = ""
        End If

    End Sub

    Private Sub daldelorRegion_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Starting at 0 shows all regions until a country is picked.
        CountryFilterCB.SelectedValue = 0
    End Sub
End Class
