''' <summary>
''' Sets up a country data form built on CaltaVik.DataForm: when the base form raises its initialize
''' event, this handler configures the search columns, the navigation buttons, the data source of
''' active countries and two lookup views.
''' </summary>
Public Class daldelorCountry
    Inherits CaltaVik.DataForm

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub daldelorCountry__InitializeDataForm() Handles MyBase._InitializeDataForm
        Dim ValueList() As Short
        Dim FieldList(), HeaderList() As String

        ' The header, field and value arrays line up by position, so a column added to one must be
        ' added to all three.
        HeaderList = New String() {"ID", "Ország neve", _
                                   "Országkód"}

        FieldList = New String() {"country_UniId", "country_NameHun", _
                                  "country_Code"}

        ValueList = New Short() {0, 300, 100}

        Me.InitSearch(HeaderList, FieldList, ValueList)

        Me.SetNaviButtons(True, False, False, False, True, False, True)

        ' Limits the parent data source to rows whose country_SysActive is 1.
        Me.SetParentDataSource(Me.CountryDA, "country_NameHun", _
            "country_SysActive=1")

        ' Loads only active continents, sorted by name, into the dataset's istContinent table.
        Me.AddAssistantView("SELECT cont_UniId, cont_Name FROM istContinent " & _
            "WHERE cont_SysActive=1 ORDER BY cont_Name", Me.CountryDS1.istContinent, _
            "--- Üres ---", 1)

        ' Rows are ordered by curr_Name, though the column loaded for display is curr_LongName.
        Me.AddAssistantView("SELECT curr_UniId, curr_LongName FROM istCurrency " & _
             "WHERE curr_SysActive=1 ORDER BY curr_Name", Me.CountryDS1.istCurrency, _
             "--- Üres ---", 1)
    End Sub

End Class
