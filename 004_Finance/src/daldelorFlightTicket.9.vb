Partial Public Class daldelorFlightTicket
    Inherits CaltaVik.DataForm

    ''' <summary>Set by the inactive filter (UpdateFilterSQL); True while only active tickets show.</summary>
    Private SysActive As Boolean

    ''' <summary>
    ''' The scheduled flight tickets of one CRS source, as the main menu's flight ticket items open
    ''' them; the invoice screen also gives its currency, and only tickets of that currency are listed.
    ''' </summary>
    Public Sub New(ByVal QUALARA As CaltaVik.Enums.SupportedQUALARA, Optional ByVal currUniId As Int32 = 0)
        MyBase.New()
        ' The currency id is 0 when the invoice screen gives none.
        Me.QUALARA = QUALARA
        Me.currUniId = currUniId
        FormStateStack = New Stack
        InitializeComponent()
        ' The type lists are set before the data is bound (_InitializeDataForm), so each box shows its ticket's value.
        InitializeManualCombos()
    End Sub

    ''' <summary>
    ''' The second part of the designer code: the price, discount, tax, fee, date and lookup fields of the
    ''' ticket page with their captions, the invoice panel below them, the tax page, and the segment
    ''' fields the segment page shows.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
        ' Ticket page: captions and fields, left column (caption 8, field 88) and right column
        ' (caption 272, field 360).
        Part2Caption(Me.Label7, "Ár:", 8, 8)
        Part2Amount(Me.n_ft_Price, "ft_Price", 88, 8)
        Part2Amount(Me.n_ft_Discount, "ft_Discount", 88, 32)
        Part2Number(Me.n_ft_DiscountPercent, "ft_DiscountPercent", 184, 32, C1.Win.C1Input.FormatTypeEnum.Percent)
        Part2Caption(Me.Label8, "TAX:", 8, 56)
        Part2Amount(Me.n_ft_TAX, "ft_TAX", 88, 56)
        Part2Caption(Me.Label9, "Extra ár:", 8, 104)
        Part2Amount(Me.ft_PriceExtra, "ft_PriceExtra", 88, 104)
        Part2Amount(Me.n_ft_TAXExtra, "ft_TAXExtra", 88, 128)
        Part2Amount(Me.n_ft_RegistrationFee, "ft_RegistrationFee", 88, 152)
        Me.n_ft_RegistrationFee.Size = New System.Drawing.Size(60, 19)
        Part2Amount(Me.ft_HandlingFee, "ft_HandlingFee", 152, 152)
        Me.ft_HandlingFee.Size = New System.Drawing.Size(60, 19)
        Part2Caption(Me.Label13, "Összesen:", 8, 176)
        Part2Amount(Me.TogetherTB, Nothing, 88, 176)
        Me.TogetherTB.ReadOnly = True
        Me.TogetherTB.Tag = "CONTROL"
        Part2Caption(Me.Label10, "Kedvezmény 2:", 8, 200)
        Part2Amount(Me.n_ft_Discount2, "ft_Discount2", 88, 200)
        Part2Caption(Me.Label28, "Távolság:", 8, 224)
        Part2Number(Me.n_ft_Distance, "ft_Distance", 88, 224, C1.Win.C1Input.FormatTypeEnum.Integer)
        Part2Caption(Me.Label14, "Foglalási kód:", 272, 32)
        Me.c_ft_RecordLocator.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "ft_RecordLocator"))
        Part2Place(Me.c_ft_RecordLocator, 360, 32, 120, 20)
        Part2Number(Me.n_ft_Segments, "ft_Segments", 360, 80, C1.Win.C1Input.FormatTypeEnum.Integer)
        Part2Caption(Me.Label16, "Indulás:", 272, 104)
        Me.d_ft_DepartureDate.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParentView, "ft_DepartureDate"))
        Me.d_ft_DepartureDate.FormatType = C1.Win.C1Input.FormatTypeEnum.ShortDate
        Part2Place(Me.d_ft_DepartureDate, 360, 104, 120, 19)
        Part2Caption(Me.Label17, "Célország:", 272, 128)
        Part2Lookup(Me.n_ft_destcountry_UniId, Me.FlightTicketDS1.istCountry, "country_NameHun", "country_UniId", "ft_destcountry_UniId", 360, 128)
        Part2Lookup(Me.n_ft_user_TechId, Me.FlightTicketDS1.istUser, "user_Name", "user_TechId", "ft_user_TechId", 360, 176)
        Part2Lookup(Me.n_ft_office_TechId, Me.FlightTicketDS1.istOffice, "office_Name", "office_TechId", "ft_office_TechId", 360, 200)
        Part2Caption(Me.Label21, "Osztály:", 272, 248)
        Part2Lookup(Me.n_ft_class_UniId, Me.FlightTicketDS1.istClass, "class_Name", "class_UniId", "ft_class_UniId", 360, 248)
        ' Captions without a field of their own.
        For Each l As System.Windows.Forms.Label In New System.Windows.Forms.Label() {Me.Label12, Me.Label29, Me.Label30, Me.Label31}
            l.Visible = False
        Next
        '
        'InvoicePanel: the invoice the ticket is on, its payment mode, and opening it
        '
        Me.InvoicePanel.Location = New System.Drawing.Point(0, 360)
        Me.InvoicePanel.Name = "InvoicePanel"
        Me.InvoicePanel.Size = New System.Drawing.Size(570, 60)
        Part2Caption(Me.Label42, "Számla:", 8, 8)
        Part2Caption(Me.Label43, "Kiállítva:", 8, 32)
        Me.inv_Number.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "inv_Number"))
        Me.inv_Number.ReadOnly = True
        Me.inv_MakeOutDate.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParentView, "inv_MakeOutDate"))
        Me.inv_MakeOutDate.FormatType = C1.Win.C1Input.FormatTypeEnum.ShortDate
        Me.inv_MakeOutDate.ReadOnly = True
        Me.InvoiceBTN.Location = New System.Drawing.Point(360, 32)
        Me.InvoiceBTN.Name = "InvoiceBTN"
        Me.InvoiceBTN.Size = New System.Drawing.Size(96, 22)
        Me.InvoiceBTN.Text = "Számla"
        Me.InvoiceBTN.Tag = "CONTROL"
        Me.ft_NotInvoice.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ParentView, "ft_NotInvoice"))
        Me.ft_NotInvoice.Location = New System.Drawing.Point(464, 32)
        Me.ft_NotInvoice.Name = "ft_NotInvoice"
        Me.ft_NotInvoice.Size = New System.Drawing.Size(104, 22)
        Me.ft_NotInvoice.Tag = "INPUT"
        Me.ft_NotInvoice.Text = "Nem számlázandó"
        Me.InvoicePanel.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label42, Me.inv_Number, Me.Label43, Me.inv_MakeOutDate, Me.Label26, Me.ft_paymode_UniId, Me.InvoiceBTN, Me.ft_NotInvoice})
        '
        'TaxTabPage: the taxes of the ticket
        '
        Me.TaxTabPage.Location = New System.Drawing.Point(4, 22)
        Me.TaxTabPage.Name = "TaxTabPage"
        Me.TaxTabPage.Size = New System.Drawing.Size(570, 422)
        Me.TaxTabPage.Text = "Adók"
        Me.TaxGrid.DataSource = Me.FlightTicketTaxView
        Me.TaxGrid.Location = New System.Drawing.Point(8, 8)
        Me.TaxGrid.Name = "TaxGrid"
        Me.TaxGrid.ReadOnly = True
        Me.TaxGrid.Size = New System.Drawing.Size(552, 296)
        Me.TaxGrid.Tag = "CONTROL"
        Me.FlightTicketTaxView.Table = Me.FlightTicketDS1.istFlightTicketTax
        Me.DataGridTableStyle4.MappingName = "istFlightTicketTax"
        Me.DataGridTableStyle4.DataGrid = Me.TaxGrid
        Me.DataGridTextBoxColumn19.HeaderText = "Adónem"
        Me.DataGridTextBoxColumn19.MappingName = "fttax_Type"
        Me.DataGridTextBoxColumn19.Width = 120
        Me.DataGridTextBoxColumn20.HeaderText = "Összeg"
        Me.DataGridTextBoxColumn20.MappingName = "fttax_Amount"
        Me.DataGridTextBoxColumn20.Format = "N2"
        Me.DataGridTextBoxColumn20.Width = 120
        Me.DataGridTableStyle4.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.DataGridTextBoxColumn19, Me.DataGridTextBoxColumn20})
        Me.TaxGrid.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyle4})
        Part2Caption(Me.Label44, "Adónem:", 8, 316)
        Me.fttax_Type.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FlightTicketTaxView, "fttax_Type"))
        Me.fttax_Type.Location = New System.Drawing.Point(88, 316)
        Me.fttax_Type.Name = "fttax_Type"
        Me.fttax_Type.Size = New System.Drawing.Size(80, 20)
        Me.fttax_Type.Tag = "INPUT"
        Part2Caption(Me.Label40, "Összeg:", 184, 316)
        Me.fttax_Amount.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.FlightTicketTaxView, "fttax_Amount"))
        Me.fttax_Amount.DataType = GetType(Decimal)
        Me.fttax_Amount.Location = New System.Drawing.Point(264, 316)
        Me.fttax_Amount.Name = "fttax_Amount"
        Me.fttax_Amount.Size = New System.Drawing.Size(96, 19)
        Me.fttax_Amount.Tag = "INPUT"
        Part2Amount(Me.n_ft_TAX2, "ft_TAX", 464, 316)
        Me.n_ft_TAX2.ReadOnly = True
        Me.n_ft_TAX2.Tag = "CONTROL"
        Dim x As Integer = 8
        For Each b As System.Windows.Forms.Button In New System.Windows.Forms.Button() {Me.AddNewTaxBTN, Me.ModifyTaxBTN, Me.DeleteTaxBTN, Me.SaveTaxBTN, Me.CancelTaxBTN}
            b.Location = New System.Drawing.Point(x, 348)
            b.Size = New System.Drawing.Size(84, 23)
            ' Untagged, as the segment and payment buttons: the input of a tax leaves them as it shows them.
            b.Tag = ""
            x += 88
        Next
        Me.AddNewTaxBTN.Name = "AddNewTaxBTN"
        Me.AddNewTaxBTN.Text = "Új"
        Me.ModifyTaxBTN.Name = "ModifyTaxBTN"
        Me.ModifyTaxBTN.Text = "Módosítás"
        Me.DeleteTaxBTN.Name = "DeleteTaxBTN"
        Me.DeleteTaxBTN.Text = "Törlés"
        Me.SaveTaxBTN.Name = "SaveTaxBTN"
        Me.SaveTaxBTN.Text = "Mentés"
        Me.CancelTaxBTN.Name = "CancelTaxBTN"
        Me.CancelTaxBTN.Text = "Mégse"
        Me.TaxTabPage.Controls.AddRange(New System.Windows.Forms.Control() {Me.TaxGrid, Me.Label44, Me.fttax_Type, Me.Label40, Me.fttax_Amount, Me.n_ft_TAX2, Me.AddNewTaxBTN, Me.ModifyTaxBTN, Me.DeleteTaxBTN, Me.SaveTaxBTN, Me.CancelTaxBTN})
        '
        'SegmentsTabPage: the departure and arrival airports, the aircraft and the baggage
        '
        Me.SegmentsTabPage.Controls.AddRange(New System.Windows.Forms.Control() {Me.ftseg_DepartureCode, Me.ftseg_Departure, Me.ftseg_ArrivalCode, Me.ftseg_Arrival, Me.Label38, Me.ftseg_Aircraft, Me.Label39, Me.ftseg_Baggage})
    End Sub

    ''' <summary>
    ''' Places a control and gives it defaults. Only an empty name is replaced, by its type name,
    ''' and only a missing tag becomes "INPUT". A tag set before the call is kept, and one set after
    ''' replaces "INPUT", as TogetherTB and n_ft_TAX2 get "CONTROL". An empty-string tag is not
    ''' Nothing, so it stays.
    ''' </summary>
    Private Sub Part2Place(ByVal c As System.Windows.Forms.Control, ByVal x As Integer, ByVal y As Integer, ByVal w As Integer, ByVal h As Integer)
        c.Location = New System.Drawing.Point(x, y)
        c.Size = New System.Drawing.Size(w, h)
        If c.Name = "" Then c.Name = c.GetType.Name
        If IsNothing(c.Tag) Then c.Tag = "INPUT"
    End Sub

    Private Sub Part2Caption(ByVal l As System.Windows.Forms.Label, ByVal Text As String, ByVal x As Integer, ByVal y As Integer)
        ' The 3-pixel drop lines the 16-high text up with the 19–21-high field at the same y. For
        ' example, a caption at y 8 is placed at 11.
        l.Location = New System.Drawing.Point(x, y + 3)
        ' The 80 width fits the 88-pixel step from caption to field in both columns (8 to 88 and
        ' 272 to 360).
        l.Size = New System.Drawing.Size(80, 16)
        l.Text = Text
    End Sub

    Private Sub Part2Amount(ByVal c As C1.Win.C1Input.C1TextBox, ByVal Column As String, ByVal x As Integer, ByVal y As Integer)
        ' A Nothing column leaves the box unbound, as for TogetherTB.
        If Not IsNothing(Column) Then c.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParentView, Column))
        c.DataType = GetType(Decimal)
        c.FormatType = C1.Win.C1Input.FormatTypeEnum.FixedPoint
        c.BackColor = System.Drawing.Color.LightYellow
        c.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        ' Amount boxes are 96 by 19; callers may resize them afterwards, as for the two fee boxes.
        Part2Place(c, x, y, 96, 19)
    End Sub

    Private Sub Part2Number(ByVal c As C1.Win.C1Input.C1NumericEdit, ByVal Column As String, ByVal x As Integer, ByVal y As Integer, ByVal Format As C1.Win.C1Input.FormatTypeEnum)
        c.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParentView, Column))
        c.FormatType = Format
        c.BackColor = System.Drawing.Color.LightYellow
        ' Tab and Enter are let through as navigation keys instead of being taken as numeric
        ' input.
        c.NumericInputKeys = CType((C1.Win.C1Input.NumericInputKeyFlags.Tab Or C1.Win.C1Input.NumericInputKeyFlags.Enter), C1.Win.C1Input.NumericInputKeyFlags)
        Part2Place(c, x, y, 80, 19)
    End Sub

    Private Sub Part2Lookup(ByVal c As System.Windows.Forms.ComboBox, ByVal Table As DataTable, ByVal Display As String, ByVal Value As String, ByVal Column As String, ByVal x As Integer, ByVal y As Integer)
        ' The list source and its members are set before the SelectedValue binding, so the bound
        ' id is matched against the table's value column.
        c.DataSource = Table
        c.DisplayMember = Display
        c.ValueMember = Value
        c.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ParentView, Column))
        ' DropDownList allows only values listed in the table to be chosen.
        c.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        c.BackColor = System.Drawing.Color.LightYellow
        Part2Place(c, x, y, 200, 21)
    End Sub

End Class
