Imports System.Data.SqlClient
Imports CaltaVik

''' <summary>
''' Customer invoices (istInvoice) with their items (istInvoiceDetail): invoices, advance invoices,
''' payment requests and recharge invoices, inland (HUF) or foreign, as the main menu opens them;
''' one invoice by id from the other screens (flight tickets, invoice generation, the list screens).
''' The form's name is what daldelorFinanceTool and daldelorFlightTicket ask for.
''' </summary>
Public Class daldelorInvoice
    Inherits CaltaVik.DataForm

    Friend WithEvents InvoiceGrid As System.Windows.Forms.DataGrid
    Friend WithEvents HeaderPanel As System.Windows.Forms.Panel
    Friend WithEvents DetailGrid As System.Windows.Forms.DataGrid
    Friend WithEvents c_inv_Number As System.Windows.Forms.TextBox
    Friend WithEvents inv_client_UniId As System.Windows.Forms.ComboBox
    Friend WithEvents c_inv_Name As System.Windows.Forms.TextBox
    Friend WithEvents c_inv_PostCode As System.Windows.Forms.TextBox
    Friend WithEvents c_inv_City As System.Windows.Forms.TextBox
    Friend WithEvents c_inv_Address As System.Windows.Forms.TextBox
    Friend WithEvents d_inv_MakeOutDate As C1.Win.C1Input.C1DateEdit
    Friend WithEvents d_inv_FulFilmentDate As C1.Win.C1Input.C1DateEdit
    Friend WithEvents d_inv_DeadlineDate As C1.Win.C1Input.C1DateEdit
    Friend WithEvents inv_curr_UniId As System.Windows.Forms.ComboBox
    Friend WithEvents inv_paymode_UniId As System.Windows.Forms.ComboBox
    Friend WithEvents c_inv_CommentHeader As System.Windows.Forms.TextBox
    Friend WithEvents n_inv_Price As System.Windows.Forms.TextBox
    Friend WithEvents PayInBTN As System.Windows.Forms.Button
    Friend WithEvents InvoiceDS1 As Finance.InvoiceDS
    Friend WithEvents InvoiceDA As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents InvoiceDetailDA As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents DetailView As System.Data.DataView
    Friend WithEvents FlightTicketBTN As System.Windows.Forms.Button
    Friend WithEvents FapadTicketBTN As System.Windows.Forms.Button
    Friend WithEvents FlightTicketMenu As System.Windows.Forms.ContextMenuStrip

    Private _InvoiceType As Enums.InvoiceType
    Private _invtype_UniId As Integer

    ''' <summary>The invoices of one kind, as the main menu opens them.</summary>
    Public Sub New(ByVal InvoiceType As Enums.InvoiceType)
        ' The kind alone decides this screen's list; MyBase.New() is given no id here.
        MyBase.New()
        _InvoiceType = InvoiceType
        InitializeComponent()
    End Sub

    ''' <summary>One invoice, opened by its id; its kind is read from the row.</summary>
    Public Sub New(ByVal inv_UniId As Integer, ByVal FormType As Enums.FormTypes)
        ' Both lookups must run before InitializeComponent, because _invtype_UniId and the
        ' select's @Interior parameter are derived from _InvoiceType there.
        MyBase.New(inv_UniId, FormType)
        Dim invtype As Object = Globals.ExecuteScalar("SELECT inv_invtype_UniId FROM istInvoice WHERE inv_UniId=" & inv_UniId.ToString, Nothing, False)
        Dim curr As Object = Globals.ExecuteScalar("SELECT inv_curr_UniId FROM istInvoice WHERE inv_UniId=" & inv_UniId.ToString, Nothing, False)
        ' A currency id other than 1 makes the invoice foreign. For example, currency 3 gives
        ' Exterior 1.
        Dim Exterior As Integer = IIf(IsNumeric(curr) AndAlso CInt(curr) <> 1, 1, 0)
        Dim Kind As Integer = IIf(IsNumeric(invtype), CInt(invtype), 1)
        ' This is the inverse of the derivation in InitializeComponent. For example, kind 3 in a
        ' foreign currency gives (3-1)*2+1 = 5, and 5 \ 2 + 1 gives kind 3 back, while 5 Mod 2 = 1
        ' marks it foreign.
        _InvoiceType = CType((Kind - 1) * 2 + Exterior, Enums.InvoiceType)
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' The label is fixed at 92 pixels wide, so the control next to it starts at x = 8+92 = 100 in
    ''' the left column or 380+92 = 472 in the right one. The 3-pixel drop lines its text up with
    ''' the 20-pixel-high control that Place puts at the same y.
    ''' </summary>
    Private Function AddLabel(ByVal Text As String, ByVal x As Integer, ByVal y As Integer) As System.Windows.Forms.Label
        Dim l As New System.Windows.Forms.Label
        l.Text = Text
        l.Location = New System.Drawing.Point(x, y + 3)
        l.Size = New System.Drawing.Size(92, 18)
        HeaderPanel.Controls.Add(l)
        Return l
    End Function

    ''' <summary>
    ''' Every header control gets the caller's name, position, width, a height of 20 and a Tag
    ''' string (CONTROL, INPUT or INPUT-SEARCH). Buttons get their height raised to 24 after this
    ''' call.
    ''' </summary>
    Private Sub Place(ByVal c As System.Windows.Forms.Control, ByVal Name As String, ByVal x As Integer, ByVal y As Integer, ByVal w As Integer, ByVal Tag As String)
        c.Name = Name
        c.Location = New System.Drawing.Point(x, y)
        c.Size = New System.Drawing.Size(w, 20)
        c.Tag = Tag
        HeaderPanel.Controls.Add(c)
    End Sub

    Private Sub InitializeComponent()
        ' istInvoiceType ids 1-4 in the order of Enums.InvoiceType, interior (even) and exterior (odd).
        _invtype_UniId = CInt(_InvoiceType) \ 2 + 1
        Me.InvoiceDS1 = New Finance.InvoiceDS
        Me.InvoiceGrid = New System.Windows.Forms.DataGrid
        Me.HeaderPanel = New System.Windows.Forms.Panel
        Me.DetailGrid = New System.Windows.Forms.DataGrid
        Me.DetailView = New System.Data.DataView
        Me.c_inv_Number = New System.Windows.Forms.TextBox
        Me.inv_client_UniId = New System.Windows.Forms.ComboBox
        Me.c_inv_Name = New System.Windows.Forms.TextBox
        Me.c_inv_PostCode = New System.Windows.Forms.TextBox
        Me.c_inv_City = New System.Windows.Forms.TextBox
        Me.c_inv_Address = New System.Windows.Forms.TextBox
        Me.d_inv_MakeOutDate = New C1.Win.C1Input.C1DateEdit
        Me.d_inv_FulFilmentDate = New C1.Win.C1Input.C1DateEdit
        Me.d_inv_DeadlineDate = New C1.Win.C1Input.C1DateEdit
        Me.inv_curr_UniId = New System.Windows.Forms.ComboBox
        Me.inv_paymode_UniId = New System.Windows.Forms.ComboBox
        Me.c_inv_CommentHeader = New System.Windows.Forms.TextBox
        Me.n_inv_Price = New System.Windows.Forms.TextBox
        Me.PayInBTN = New System.Windows.Forms.Button
        Me.FlightTicketBTN = New System.Windows.Forms.Button
        Me.FapadTicketBTN = New System.Windows.Forms.Button
        Me.FlightTicketMenu = New System.Windows.Forms.ContextMenuStrip
        Me.InvoiceDA = New System.Data.SqlClient.SqlDataAdapter
        Me.InvoiceDetailDA = New System.Data.SqlClient.SqlDataAdapter
        CType(Me.InvoiceGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DetailGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.HeaderPanel.SuspendLayout()
        Me.SuspendLayout()
        Me.ParentView.Table = Me.InvoiceDS1.istInvoice
        Me.DetailView.Table = Me.InvoiceDS1.istInvoiceDetail
        '
        'InvoiceGrid
        '
        Me.InvoiceGrid.CaptionText = "Számlák"
        Me.InvoiceGrid.DataSource = Me.ParentView
        Me.InvoiceGrid.Dock = System.Windows.Forms.DockStyle.Top
        Me.InvoiceGrid.Name = "InvoiceGrid"
        Me.InvoiceGrid.ReadOnly = True
        Me.InvoiceGrid.Size = New System.Drawing.Size(760, 170)
        Me.InvoiceGrid.Tag = "CONTROL"
        '
        'HeaderPanel
        '
        Me.HeaderPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.HeaderPanel.Name = "HeaderPanel"
        Me.HeaderPanel.Tag = "CONTAINER"
        Me.HeaderPanel.Size = New System.Drawing.Size(760, 160)
        AddLabel("Sorszám", 8, 8)
        Place(Me.c_inv_Number, "c_inv_Number", 100, 8, 140, "CONTROL")
        Me.c_inv_Number.ReadOnly = True
        AddLabel("Vevő", 8, 34)
        Place(Me.inv_client_UniId, "inv_client_UniId", 100, 34, 260, "INPUT")
        AddLabel("Név", 8, 60)
        Place(Me.c_inv_Name, "c_inv_Name", 100, 60, 260, "INPUT-SEARCH")
        AddLabel("Cím", 8, 86)
        Place(Me.c_inv_PostCode, "c_inv_PostCode", 100, 86, 50, "INPUT")
        Place(Me.c_inv_City, "c_inv_City", 154, 86, 206, "INPUT")
        Place(Me.c_inv_Address, "c_inv_Address", 100, 112, 260, "INPUT")
        AddLabel("Megjegyzés", 8, 138)
        Place(Me.c_inv_CommentHeader, "c_inv_CommentHeader", 100, 136, 260, "INPUT")
        AddLabel("Kiállítás", 380, 8)
        Place(Me.d_inv_MakeOutDate, "d_inv_MakeOutDate", 472, 8, 120, "INPUT")
        AddLabel("Teljesítés", 380, 34)
        Place(Me.d_inv_FulFilmentDate, "d_inv_FulFilmentDate", 472, 34, 120, "INPUT")
        AddLabel("Fizetési határidő", 380, 60)
        Place(Me.d_inv_DeadlineDate, "d_inv_DeadlineDate", 472, 60, 120, "INPUT")
        AddLabel("Pénznem", 380, 86)
        Place(Me.inv_curr_UniId, "inv_curr_UniId", 472, 86, 120, "INPUT")
        AddLabel("Fizetési mód", 380, 112)
        Place(Me.inv_paymode_UniId, "inv_paymode_UniId", 472, 112, 180, "INPUT")
        AddLabel("Végösszeg", 380, 138)
        Place(Me.n_inv_Price, "n_inv_Price", 472, 136, 120, "CONTROL")
        Me.n_inv_Price.ReadOnly = True
        Me.n_inv_Price.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Place(Me.PayInBTN, "PayInBTN", 600, 134, 100, "CONTROL")
        Me.PayInBTN.Text = "Befizetés"
        Me.PayInBTN.Height = 24
        ' The flight tickets and low-cost bookings that become items of the invoice being edited.
        Place(Me.FlightTicketBTN, "FlightTicketBTN", 600, 6, 130, "INPUT")
        Me.FlightTicketBTN.Text = "Repülőjegyek"
        Me.FlightTicketBTN.Height = 24
        Place(Me.FapadTicketBTN, "FapadTicketBTN", 600, 34, 130, "INPUT")
        Me.FapadTicketBTN.Text = "Fapados jegyek"
        Me.FapadTicketBTN.Height = 24
        For Each d As C1.Win.C1Input.C1DateEdit In New C1.Win.C1Input.C1DateEdit() {Me.d_inv_MakeOutDate, Me.d_inv_FulFilmentDate, Me.d_inv_DeadlineDate}
            d.FormatType = C1.Win.C1Input.FormatTypeEnum.ShortDate
        Next
        Me.inv_client_UniId.DataSource = Me.InvoiceDS1.istClient
        Me.inv_client_UniId.DisplayMember = "client_Name"
        Me.inv_client_UniId.ValueMember = "client_UniId"
        Me.inv_curr_UniId.DataSource = Me.InvoiceDS1.istCurrency
        Me.inv_curr_UniId.DisplayMember = "curr_Name"
        Me.inv_curr_UniId.ValueMember = "curr_UniId"
        Me.inv_paymode_UniId.DataSource = Me.InvoiceDS1.istPaymentMode
        Me.inv_paymode_UniId.DisplayMember = "paymode_NameHun"
        Me.inv_paymode_UniId.ValueMember = "paymode_UniId"
        For Each c As System.Windows.Forms.ComboBox In New System.Windows.Forms.ComboBox() {Me.inv_client_UniId, Me.inv_curr_UniId, Me.inv_paymode_UniId}
            c.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Next
        Me.c_inv_Number.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "inv_Number"))
        Me.inv_client_UniId.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ParentView, "inv_client_UniId"))
        Me.c_inv_Name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "inv_Name"))
        Me.c_inv_PostCode.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "inv_PostCode"))
        Me.c_inv_City.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "inv_City"))
        Me.c_inv_Address.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "inv_Address"))
        Me.c_inv_CommentHeader.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "inv_CommentHeader"))
        Me.d_inv_MakeOutDate.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParentView, "inv_MakeOutDate"))
        Me.d_inv_FulFilmentDate.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParentView, "inv_FulFilmentDate"))
        Me.d_inv_DeadlineDate.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ParentView, "inv_DeadlineDate"))
        Me.inv_curr_UniId.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ParentView, "inv_curr_UniId"))
        Me.inv_paymode_UniId.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ParentView, "inv_paymode_UniId"))
        Me.n_inv_Price.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "inv_Price"))
        '
        'DetailGrid
        '
        Me.DetailGrid.CaptionText = "Számlatételek"
        Me.DetailGrid.DataSource = Me.DetailView
        Me.DetailGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DetailGrid.Name = "DetailGrid"
        Me.DetailGrid.Tag = "INPUT"
        ' The columns a user fills, the keys left out.
        Me.DetailGrid.TableStyles.Add(LineStyle("istInvoiceDetail", "invdet_vat_UniId:ÁFA:50", "invdet_Name:Megnevezés:300", "invdet_Amount:Mennyiség:70", "invdet_NetPrice:Nettó:100", "invdet_GrossPrice:Bruttó:100"))
        '
        'InvoiceDA
        '
        Me.InvoiceDA.SelectCommand = New SqlCommand("[istInvoiceSP_Select]", Me.Connection)
        Me.InvoiceDA.SelectCommand.CommandType = CommandType.StoredProcedure
        Me.InvoiceDA.SelectCommand.Parameters.Add(New SqlParameter("@inv_invtype_UniId", SqlDbType.Int, 4)).Value = _invtype_UniId
        Me.InvoiceDA.SelectCommand.Parameters.Add(New SqlParameter("@Interior", SqlDbType.Bit, 1)).Value = (CInt(_InvoiceType) Mod 2 = 0)
        Me.InvoiceDA.SelectCommand.Parameters.Add(New SqlParameter("@inv_UniId", SqlDbType.Int, 4)).Value = Me.ID
        Me.InvoiceDA.InsertCommand = New SqlCommand("[istInvoiceSP_Insert]", Me.Connection)
        Me.InvoiceDA.InsertCommand.CommandType = CommandType.StoredProcedure
        Me.InvoiceDA.UpdateCommand = New SqlCommand("[istInvoiceSP_Update]", Me.Connection)
        Me.InvoiceDA.UpdateCommand.CommandType = CommandType.StoredProcedure
        For Each Cmd As SqlCommand In New SqlCommand() {Me.InvoiceDA.InsertCommand, Me.InvoiceDA.UpdateCommand}
            Cmd.Parameters.Add(New SqlParameter("@inv_invtype_UniId", SqlDbType.Int, 4, "inv_invtype_UniId"))
            Cmd.Parameters.Add(New SqlParameter("@inv_client_UniId", SqlDbType.Int, 4, "inv_client_UniId"))
            Cmd.Parameters.Add(New SqlParameter("@inv_curr_UniId", SqlDbType.Int, 4, "inv_curr_UniId"))
            Cmd.Parameters.Add(New SqlParameter("@inv_paymode_UniId", SqlDbType.Int, 4, "inv_paymode_UniId"))
            Cmd.Parameters.Add(New SqlParameter("@inv_office_UniId", SqlDbType.Int, 4, "inv_office_UniId"))
            Cmd.Parameters.Add(New SqlParameter("@inv_user_UniId", SqlDbType.Int, 4, "inv_user_UniId"))
            Cmd.Parameters.Add(New SqlParameter("@inv_Name", SqlDbType.NVarChar, 100, "inv_Name"))
            Cmd.Parameters.Add(New SqlParameter("@inv_PostCode", SqlDbType.NVarChar, 10, "inv_PostCode"))
            Cmd.Parameters.Add(New SqlParameter("@inv_City", SqlDbType.NVarChar, 50, "inv_City"))
            Cmd.Parameters.Add(New SqlParameter("@inv_Address", SqlDbType.NVarChar, 100, "inv_Address"))
            Cmd.Parameters.Add(New SqlParameter("@inv_MakeOutDate", SqlDbType.DateTime, 8, "inv_MakeOutDate"))
            Cmd.Parameters.Add(New SqlParameter("@inv_FulFilmentDate", SqlDbType.DateTime, 8, "inv_FulFilmentDate"))
            Cmd.Parameters.Add(New SqlParameter("@inv_DeadlineDate", SqlDbType.DateTime, 8, "inv_DeadlineDate"))
            Cmd.Parameters.Add(New SqlParameter("@inv_Price", SqlDbType.Money, 8, "inv_Price"))
            Cmd.Parameters.Add(New SqlParameter("@inv_CommentHeader", SqlDbType.NVarChar, 200, "inv_CommentHeader"))
            Cmd.Parameters.Add(New SqlParameter("@inv_center_UniId", SqlDbType.Int, 4, "inv_center_UniId"))
            Cmd.Parameters.Add(New SqlParameter("@inv_res_TechId", SqlDbType.Int, 4, "inv_res_TechId"))
        Next
        Me.InvoiceDA.UpdateCommand.Parameters.Add(New SqlParameter("@Original_inv_UniId", SqlDbType.Int, 4, ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "inv_UniId", DataRowVersion.Original, Nothing))
        ' Delete is the storno: a negated copy of the invoice, made by the user of the screen.
        Me.InvoiceDA.DeleteCommand = New SqlCommand("[istInvoiceSP_Delete]", Me.Connection)
        Me.InvoiceDA.DeleteCommand.CommandType = CommandType.StoredProcedure
        Me.InvoiceDA.DeleteCommand.Parameters.Add(New SqlParameter("@inv_UniId", SqlDbType.Int, 4, ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "inv_UniId", DataRowVersion.Original, Nothing))
        Me.InvoiceDA.DeleteCommand.Parameters.Add(New SqlParameter("@user_UniId", SqlDbType.Int, 4))
        Me.InvoiceDA.DeleteCommand.Parameters.Add(New SqlParameter("@office_UniId", SqlDbType.Int, 4))
        Me.InvoiceDA.DeleteCommand.Parameters.Add(New SqlParameter("@center_UniId", SqlDbType.Int, 4))
        '
        'InvoiceDetailDA
        '
        Me.InvoiceDetailDA.SelectCommand = New SqlCommand("SELECT invdet_UniId, invdet_inv_UniId, invdet_realserv_UniId, invdet_vat_UniId, invdet_Name, invdet_Amount, invdet_NetPrice, invdet_GrossPrice, invdet_ft_UniId, invdet_fp_UniId FROM istInvoiceDetail WHERE invdet_inv_UniId = @invdet_inv_UniId", Me.Connection)
        ' The flight ticket or low-cost booking an item was made of (0: none).
        Me.InvoiceDS1.istInvoiceDetail.Columns.Add("invdet_ft_UniId", GetType(Integer)).DefaultValue = 0
        Me.InvoiceDS1.istInvoiceDetail.Columns.Add("invdet_fp_UniId", GetType(Integer)).DefaultValue = 0
        Me.InvoiceDetailDA.SelectCommand.Parameters.Add(New SqlParameter("@invdet_inv_UniId", SqlDbType.Int, 4))
        Dim DetailBuilder As New SqlCommandBuilder(Me.InvoiceDetailDA)
        '
        'daldelorInvoice
        '
        Me.ClientSize = New System.Drawing.Size(760, 520)
        Me.Controls.Add(Me.DetailGrid)
        Me.Controls.Add(Me.HeaderPanel)
        Me.Controls.Add(Me.InvoiceGrid)
        Me.Name = "daldelorInvoice"
        Me.Text = "Számlák"
        CType(Me.InvoiceGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DetailGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.HeaderPanel.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub

    ''' <summary>
    ''' The lookup tables are filled before the parent data source is set, so the client, currency
    ''' and payment mode combo boxes have rows when the first invoice binds to them.
    ''' </summary>
    Private Sub daldelorInvoice__InitializeDataForm() Handles MyBase._InitializeDataForm
        SetNaviButtons(True, True, True, True, True, True, "Sztornó")
        ' Only active rows marked client_Client = 1 are listed, sorted by name. The "--- Üres ---"
        ' entry is passed here as well.
        AddAssistantView("SELECT client_UniId, client_TechId, client_Name, client_TAXNumber FROM istClient WHERE client_SysActive = 1 AND client_Client = 1 ORDER BY client_Name", InvoiceDS1.istClient, "--- Üres ---", 2)
        ' Currency id 1 is the inland one throughout this form: in the constructor, in _AddNew and
        ' in the flight ticket price rules.
        AddAssistantView("SELECT curr_UniId, curr_Name FROM istCurrency WHERE curr_SysActive = 1 ORDER BY curr_UniId", InvoiceDS1.istCurrency, "", -1)
        AddAssistantView("SELECT paymode_UniId, paymode_NameHun FROM istPaymentMode WHERE paymode_SysActive = 1 ORDER BY paymode_NameHun", InvoiceDS1.istPaymentMode, "", -1)
        ' The active centres are loaded into istCenter; the centre's own settings are read
        ' separately, by query, in CenterUniId and _Paste.
        AddAssistantView("SELECT * FROM istCenter WHERE center_SysActive = 1", InvoiceDS1.istCenter, "", -1)
        InvoiceGrid.DataSource = Nothing
        ' Invoices are listed in descending inv_Number order, highest number first.
        SetParentDataSource(InvoiceDA, "inv_Number DESC", "")
        ShowListWhileBrowsing(InvoiceGrid, c_inv_Number)
        ' Items are tied to their invoice through inv_UniId = invdet_inv_UniId.
        AddChildDataSource(InvoiceDS1.istInvoiceDetail, InvoiceDetailDA, "inv_UniId", "invdet_inv_UniId", True)
    End Sub

    ''' <summary>
    ''' Keeps DetailView on the current invoice's items and makes new items belong to that invoice.
    ''' It also runs from _AddNew.
    ''' </summary>
    Private Sub daldelorInvoice__PositonChanged() Handles MyBase._PositonChanged
        If ParentTableCM Is Nothing OrElse ParentTableCM.Count = 0 Then
            ' With no current invoice, the filter asks for invoice id 0.
            DetailView.RowFilter = "invdet_inv_UniId = 0"
        Else
            ' For example, an invoice with id 57 gives the filter "invdet_inv_UniId = 57".
            DetailView.RowFilter = "invdet_inv_UniId = " & ParentTableCM.Current("inv_UniId").ToString
            ' Items added in the grid belong to the current invoice (and stay in its view).
            InvoiceDS1.istInvoiceDetail.invdet_inv_UniIdColumn.DefaultValue = ParentTableCM.Current("inv_UniId")
        End If
    End Sub

    ''' <summary>Each item keeps its own texts (after Ok, line 1 took line 2's VAT).</summary>
    Private Sub DetailGrid_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DetailGrid.CurrentCellChanged
        PutBackEditBoxes(DetailGrid)
    End Sub

    ''' <summary>The new line of an invoice with no items is taken as the grid is entered (the first cell typed was lost).</summary>
    Private Sub DetailGrid_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles DetailGrid.Enter
        TakeNewLine(DetailGrid)
    End Sub

    ''' <summary>
    ''' The values are written into the new row directly, so none of them depend on what the bound
    ''' controls show.
    ''' </summary>
    Private Sub daldelorInvoice__AddNew() Handles MyBase._AddNew
        ' A new invoice of the screen's kind, dated today, in HUF for inland invoices.
        ParentTableCM.Current("inv_invtype_UniId") = _invtype_UniId
        ParentTableCM.Current("inv_MakeOutDate") = Today
        ParentTableCM.Current("inv_FulFilmentDate") = Today
        ' The payment deadline is eight days after the make-out date.
        ParentTableCM.Current("inv_DeadlineDate") = Today.AddDays(8)
        ParentTableCM.Current("inv_curr_UniId") = 1
        ' A foreign invoice is in the first currency other than HUF, as its list shows those only.
        If CInt(_InvoiceType) Mod 2 = 1 Then
            ' The rows are sorted by curr_UniId, so the lowest id other than 1 is taken. If no
            ' other currency exists, the invoice keeps currency 1.
            For Each r As DataRow In InvoiceDS1.istCurrency.Select("curr_UniId <> 1", "curr_UniId")
                ParentTableCM.Current("inv_curr_UniId") = r("curr_UniId")
                Exit For
            Next
        End If
        ParentTableCM.Current("inv_paymode_UniId") = 1
        ' The price starts at 0; _Save replaces it with the sum of the items' gross prices.
        ParentTableCM.Current("inv_Price") = 0
        ' The office and the user come from the MDI parent through late binding.
        ParentTableCM.Current("inv_office_UniId") = CType(MdiParent, Object).OfficeTechID_Client
        ParentTableCM.Current("inv_user_UniId") = CType(MdiParent, Object).User_View.UniId
        ParentTableCM.Current("inv_center_UniId") = CenterUniId()
        ' The bound date boxes take the dates now, so that saving doesn't write their empty values back.
        ParentTableCM.Refresh()
        ' Run by hand so that the detail filter and the items' default invoice id follow the new
        ' row at once.
        daldelorInvoice__PositonChanged()
        HideEditBoxes(DetailGrid)
    End Sub

    ''' <summary>
    ''' Returns the id of the active centre whose TechId is the MDI parent's CenterTechID. _AddNew
    ''' stores it on a new invoice, and _Delete passes it to the storno procedure.
    ''' </summary>
    Private Function CenterUniId() As Integer
        Return CInt(Globals.ExecuteScalar("SELECT center_UniId FROM istCenter WHERE center_SysActive = 1 AND center_TechId = " & CType(MdiParent, Object).CenterTechID.ToString, Nothing, False))
    End Function

    ''' <summary>
    ''' Rebuilds the invoice's VAT summary from scratch, so edited or removed items leave no stale
    ''' rates behind. For example, two items at one rate, with net 100 and 200 and gross 125 and
    ''' 250, give one row with net 300 and VAT 75. It then links each flight ticket that an item was
    ''' made of to this invoice. It reads SavedRow, so _Save must already have run for this save.
    ''' </summary>
    Private Sub daldelorInvoice__Saveing(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.SaveEventArg) Handles MyBase._Saveing
        ' The VAT summary of the saved items, one row a rate, in the save's transaction.
        Dim Cmd As New SqlCommand("DELETE FROM istInvoiceVAT WHERE invvat_inv_UniId = @inv_UniId; " & _
            "INSERT INTO istInvoiceVAT (invvat_inv_UniId, invvat_vat_UniId, invvat_NetPrice, invvat_VATPrice) " & _
            "SELECT invdet_inv_UniId, invdet_vat_UniId, SUM(invdet_NetPrice), SUM(invdet_GrossPrice - invdet_NetPrice) FROM istInvoiceDetail " & _
            "WHERE invdet_inv_UniId = @inv_UniId GROUP BY invdet_inv_UniId, invdet_vat_UniId; " & _
            "UPDATE istFlightTicket SET ft_inv_UniId = @inv_UniId WHERE ft_UniId IN (SELECT invdet_ft_UniId FROM istInvoiceDetail WHERE invdet_inv_UniId = @inv_UniId)", e.Transaction.Connection, e.Transaction)
        Cmd.Parameters.Add("@inv_UniId", SqlDbType.Int).Value = SavedRow("inv_UniId")
        Cmd.ExecuteNonQuery()
    End Sub

    ''' <summary>The invoice being saved (_Save), wherever the list's sort puts it before _Saveing.</summary>
    Private SavedRow As DataRow

    ''' <summary>
    ''' Storno is refused when inv_inv_UniId_Storno is not 0.
    ''' </summary>
    Private Sub daldelorInvoice__Delete(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.DeleteEventArg) Handles MyBase._Delete
        ' An invoice that is a storno or has one can't be cancelled again.
        If CInt(ParentTableCM.Current("inv_inv_UniId_Storno")) <> 0 Then
            MsgBox("A számla már sztornózva van.", MsgBoxStyle.Exclamation, Text)
            e.Cancel = True
            Exit Sub
        End If
        ' The confirmation text is handed to the base form rather than shown here.
        e.ConfirmMessage = "Biztosan sztornózza a számlát?"
        ' These three delete parameters have no source column, so they are filled here on every
        ' storno, just before the delete procedure runs.
        InvoiceDA.DeleteCommand.Parameters("@user_UniId").Value = CType(MdiParent, Object).User_View.UniId
        InvoiceDA.DeleteCommand.Parameters("@office_UniId").Value = CType(MdiParent, Object).OfficeTechID_Client
        InvoiceDA.DeleteCommand.Parameters("@center_UniId").Value = CenterUniId()
    End Sub

    ''' <summary>
    ''' The list is reloaded from the database so that the rows written by the storno procedure are
    ''' shown.
    ''' </summary>
    Private Sub daldelorInvoice__Deleted(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.DeleteEventArg) Handles MyBase._Deleted
        ' The cancelled invoice stays, beside its storno.
        Reload_ParentTable()
    End Sub

    ''' <summary>
    ''' SelectionChangeCommitted fires only when the user picks an entry, not when binding moves to
    ''' another invoice, so browsing never overwrites a stored name.
    ''' </summary>
    Private Sub inv_client_UniId_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles inv_client_UniId.SelectionChangeCommitted
        ' The customer's name goes on the invoice; it can be changed afterwards.
        If Not IsNothing(inv_client_UniId.SelectedValue) AndAlso CInt(inv_client_UniId.SelectedValue) > 0 Then
            c_inv_Name.Text = inv_client_UniId.Text
        End If
    End Sub

    Private Sub daldelorInvoice__Save(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.SaveEventArg) Handles MyBase._Save
        ' A blank or whitespace-only name stops the save and marks the name box.
        If c_inv_Name.Text.Trim.Length = 0 Then
            Me.ErrorProvider.SetError(c_inv_Name, Globals.GetMessage(29))
            e.Cancel = True
            Exit Sub
        End If
        ' Clears any error mark left on the name box by an earlier attempt.
        Me.ErrorProvider.SetError(c_inv_Name, "")
        ' The invoice total is the sum of its items' gross prices.
        Dim Total As Decimal = 0
        ' DetailView holds only the current invoice's items, because of its filter. Items without
        ' a gross price are skipped. For example, gross prices of 12700, 3000 and -500 give a
        ' total of 15200.
        For Each r As DataRowView In DetailView
            If Not IsDBNull(r("invdet_GrossPrice")) Then Total += CDec(r("invdet_GrossPrice"))
        Next
        ParentTableCM.Current("inv_Price") = Total
        ' The row is captured here for _Saveing, which looks it up again once the sort may have
        ' moved it.
        SavedRow = CType(ParentTableCM.Current, DataRowView).Row
    End Sub

    ''' <summary>The CRS sources that have tickets, as the main menu's Repülőjegyek lists them.</summary>
    Private Sub FlightTicketBTN_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles FlightTicketBTN.Click
        ' The menu is cleared on every click, so sources never pile up twice. Only sources with at
        ' least one ticket in istFlightTicket are listed, and each item's Tag carries the
        ' qualara_UniId that FlightTicketMenu_Click reads.
        FlightTicketMenu.Items.Clear()
        For Each r As DataRow In Globals.ExecuteReader("SELECT qualara_UniId, qualara_Name FROM istQUALARA WHERE qualara_UniId IN (SELECT ft_qualara_UniId FROM istFlightTicket) ORDER BY qualara_Name").Rows
            FlightTicketMenu.Items.Add(CStr(r("qualara_Name")), Nothing, AddressOf FlightTicketMenu_Click).Tag = r("qualara_UniId")
        Next
        ' The menu opens just under the button, at a Y offset equal to the button's height.
        FlightTicketMenu.Show(FlightTicketBTN, New System.Drawing.Point(0, FlightTicketBTN.Height))
    End Sub

    ''' <summary>The source's tickets in the invoice's currency not invoiced yet, in the ticket screen's invoice mode: the ticked ones come back by Paste.</summary>
    Private Sub FlightTicketMenu_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' The ticket screen gets the current invoice's currency, so changing the currency after
        ' opening it does not change that screen's list. The sender is an Object, so Tag and Text
        ' are read through late binding.
        Dim F As New daldelorFlightTicket(CType(CInt(sender.Tag), Enums.SupportedQUALARA), CInt(ParentTableCM.Current("inv_curr_UniId")))
        F._CallForm = Me
        F.FormType = Enums.FormTypes.InsertForm
        F.Text = "Repülőjegy - Menetrendszerinti - " & sender.Text
        CType(MdiParent, Object).FormBirth(F, Me)
    End Sub

    ''' <summary>The low-cost bookings not invoiced yet, in their screen's mode for its parent (made by name, as daldelorClient makes the airline screen).</summary>
    Private Sub FapadTicketBTN_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles FapadTicketBTN.Click
        ' The form is created by name from the Reservation assembly. Its constructor takes only
        ' the form type AS_CHILD_EDIT_PARENT.
        Dim F As CaltaVik.DataForm = CType(System.Reflection.Assembly.Load("Reservation").CreateInstance("Reservation.daldelorFapadTicket", False, System.Reflection.BindingFlags.Default, Nothing, New Object() {Enums.FormTypes.AS_CHILD_EDIT_PARENT}, Nothing, Nothing), CaltaVik.DataForm)
        F.Text = FapadTicketBTN.Text
        CType(MdiParent, Object).FormBirth(F, Me)
    End Sub

    ''' <summary>
    ''' The ticked flight tickets or low-cost bookings become the invoice's items. What their names show is the
    ''' centre's choice (center_FTinvoice*/center_FPinvoice*; the options dialog's boxes bear their names); the
    ''' dialog asks when the centre says so or has chosen nothing.
    ''' </summary>
    Private Sub daldelorInvoice__Paste(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.InsertEventArg) Handles MyBase._Paste
        ' Only an array of DataRow is handled; any other data returns without cancelling.
        If Not TypeOf e.UserData Is DataRow() Then Exit Sub
        ' Reads the first active centre row with the MDI parent's centre TechId; its flag columns
        ' drive everything below.
        Dim Center As DataRow = Globals.ExecuteReader("SELECT * FROM istCenter WHERE center_SysActive = 1 AND center_TechId = " & CType(MdiParent, Object).CenterTechID.ToString).Rows(0)
        ' The kind of the pasted rows is decided by the sending form's type name.
        Dim Flight As Boolean = (Sender.GetType.Name = "daldelorFlightTicket")
        Dim Options As System.Windows.Forms.Form = IIf(Flight, New daldelorSetFlightTicketInvoice, New daldelorSetFapadTicketInvoice)
        Dim Chosen As Boolean = False
        ' Only direct child check boxes whose names match a centre column are preset. Chosen
        ' becomes True as soon as any one of them is set.
        For Each c As System.Windows.Forms.Control In Options.Controls
            If TypeOf c Is System.Windows.Forms.CheckBox AndAlso Center.Table.Columns.Contains(c.Name) Then
                CType(c, System.Windows.Forms.CheckBox).Checked = CBool(Center(c.Name))
                Chosen = Chosen Or CBool(Center(c.Name))
            End If
        Next
        ' For example, if the ask flag is off and center_FTinvoiceNumber is on, no dialog is
        ' shown. Closing the dialog other than with OK cancels the paste.
        If CBool(Center(IIf(Flight, "center_FTinvoiceAsk", "center_FPinvoiceAsk"))) Or Not Chosen Then
            If Options.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then
                e.Cancel = True
                Exit Sub
            End If
        End If
        ' The keys are matched without regard to case, because the lookups below mix spellings
        ' such as center_FTinvoiceNumber and center_FTInvoiceAirline. A key that is not present
        ' gives Nothing, which counts as False.
        Dim Shown As New Hashtable(StringComparer.OrdinalIgnoreCase)
        For Each c As System.Windows.Forms.Control In Options.Controls
            If TypeOf c Is System.Windows.Forms.CheckBox Then Shown(c.Name) = CType(c, System.Windows.Forms.CheckBox).Checked
        Next
        ' Each ticked row can add one or more items to the current invoice.
        For Each r As DataRow In CType(e.UserData, DataRow())
            If Flight Then AddFlightTicketItems(r, Center, Shown) Else AddFapadTicketItems(r, Center, Shown)
        Next
    End Sub

    ''' <summary>
    ''' A ticket's price, tax, fees and discount in forints (as the ticket screen totals them), on a foreign-currency
    ''' invoice in the ticket's own currency (its fees at the ticket's rate, ft_Price/ft_PriceHUF); the fees and the
    ''' discount go where the centre puts them, as the ticket's refund does.
    ''' </summary>
    Private Sub AddFlightTicketItems(ByVal r As DataRow, ByVal Center As DataRow, ByVal Shown As Hashtable)
        ' The ticket's own price plus ft_PriceExtra is used when the ticket is in currency 1 or
        ' the invoice is foreign. Otherwise, for a foreign ticket on an inland invoice,
        ' ft_PriceHUF is used.
        Dim Price As Decimal = IIf(Globals.DBNull2Zero(r("ft_curr_UniId")) = 1 Or CInt(ParentTableCM.Current("inv_curr_UniId")) <> 1, Globals.DBNull2Zero(r("ft_Price")) + Globals.DBNull2Zero(r("ft_PriceExtra")), Globals.DBNull2Zero(r("ft_PriceHUF")))
        ' The rate applies only to a foreign ticket on a foreign invoice and turns the forint
        ' amounts into the ticket's currency. For example, ft_Price 200 and ft_PriceHUF 80000 give
        ' 0.0025, so a tax of 4000 becomes 10.00.
        Dim Rate As Decimal = If(Globals.DBNull2Zero(r("ft_curr_UniId")) <> 1 And CInt(ParentTableCM.Current("inv_curr_UniId")) <> 1, Globals.DBNull2Zero(r("ft_Price")) / Globals.DBNull2Zero(r("ft_PriceHUF")), 1)
        Dim Tax As Decimal = Math.Round((Globals.DBNull2Zero(r("ft_TAX")) + Globals.DBNull2Zero(r("ft_TAXExtra"))) * Rate, 2)
        Dim RegFee As Decimal = Math.Round(Globals.DBNull2Zero(r("ft_RegistrationFee")) * Rate, 2)
        Dim Handling As Decimal = Math.Round(Globals.DBNull2Zero(r("ft_HandlingFee")) * Rate, 2)
        Dim Discount As Decimal = Math.Round(Globals.DBNull2Zero(r("ft_Discount2")) * Rate, 2)
        ' Adding the fees to the price takes precedence over adding them to the tax. Either way
        ' the fees are then zeroed, so AddItem makes no separate fee items. For example, a price
        ' of 50000 with a registration fee of 1000 and a handling fee of 500 gives one price item
        ' of 51500.
        If CBool(Center("center_FTRegFeeToPrice")) Then
            Price += RegFee + Handling : RegFee = 0 : Handling = 0
        ElseIf CBool(Center("center_FTRegFeeToTAX")) Then
            Tax += RegFee + Handling : RegFee = 0 : Handling = 0
        End If
        ' Otherwise the discount stays separate and is added at the end as a negative item.
        If CBool(Center("center_FTDiscountToPrice")) Then
            Price -= Discount : Discount = 0
        End If
        ' Each chosen part is added with a leading space; AddItem trims the finished text.
        Dim Text As String = ""
        If Shown("center_FTinvoiceNumber") Then Text &= " " & Convert.ToString(r("ft_Number"))
        If Shown("center_FTinvoicePassanger") Then Text &= " " & Convert.ToString(r("ft_PassangerName"))
        If Shown("center_FTInvoiceAirline") Then Text &= " " & Convert.ToString(Globals.ExecuteScalar("SELECT airline_QUALARACode FROM istAirline WHERE airline_UniId = " & CInt(Globals.DBNull2Zero(r("ft_airlines_UniId"))).ToString, Nothing, False))
        If Shown("center_FTInvoiceRoute") Then Text &= " " & Convert.ToString(r("ft_Route"))
        If Shown("center_FTInvoiceComment") Then Text &= " " & Convert.ToString(r("ft_Comment"))
        Dim Service As Boolean = Shown("center_FTinvoiceRealizeService")
        Dim Pretence As Boolean = Shown("center_FTinvoicePretence")
        ' Up to five items are made per ticket, each marked with invdet_ft_UniId so that _Saveing
        ' can link the ticket. Amounts of zero add nothing.
        AddItem(Center("center_ftpricerealserv_TechId"), Price, Text, Service, Pretence, "invdet_ft_UniId", r("ft_UniId"))
        AddItem(Center("center_fttaxrealserv_TechId"), Tax, Text, Service, Pretence, "invdet_ft_UniId", r("ft_UniId"))
        AddItem(Center("center_ftregfeerealserv_TechId"), RegFee, Text, Service, Pretence, "invdet_ft_UniId", r("ft_UniId"))
        AddItem(Center("center_fthandlingfeerealserv_TechId"), Handling, Text, Service, Pretence, "invdet_ft_UniId", r("ft_UniId"))
        AddItem(Center("center_ftdiscountrealserv_TechId"), -Discount, Text, Service, Pretence, "invdet_ft_UniId", r("ft_UniId"))
    End Sub

    ''' <summary>A low-cost booking's grand total as one item.</summary>
    Private Sub AddFapadTicketItems(ByVal r As DataRow, ByVal Center As DataRow, ByVal Shown As Hashtable)
        ' A booking's text gathers its reference, all of its passengers in fppass_UniId order, the
        ' airline name and the route, as far as each is shown.
        Dim Text As String = ""
        If Shown("center_FPinvoiceNumber") Then Text &= " " & Convert.ToString(r("fp_LCC"))
        If Shown("center_FPinvoicePassanger") Then
            For Each p As DataRow In Globals.ExecuteReader("SELECT fppass_Name FROM istFapadTicketPassenger WHERE fppass_fp_UniId = " & CInt(r("fp_UniId")).ToString & " ORDER BY fppass_UniId").Rows
                Text &= " " & Convert.ToString(p("fppass_Name"))
            Next
        End If
        If Shown("center_FPinvoiceAirline") Then Text &= " " & Convert.ToString(Globals.ExecuteScalar("SELECT airline_Name FROM istAirline WHERE airline_UniId = " & CInt(Globals.DBNull2Zero(r("fp_airline_UniId"))).ToString, Nothing, False))
        If Shown("center_FPinvoiceRoute") Then Text &= " " & Convert.ToString(r("fp_Route"))
        ' Only one item is made per booking, from fp_GTotal; the pretence name is never shown, and
        ' invdet_fp_UniId records the booking.
        AddItem(Center("center_fprealserv_TechId"), Globals.DBNull2Zero(r("fp_GTotal")), Text, Shown("center_FPinvoiceRealizeService"), False, "invdet_fp_UniId", r("fp_UniId"))
    End Sub

    ''' <summary>An item of the invoice (none for 0) of a centre's invoice item (Számlaelem), with its VAT in force today.</summary>
    Private Sub AddItem(ByVal realserv_TechId As Object, ByVal Gross As Decimal, ByVal Text As String, ByVal ShowService As Boolean, ByVal ShowPretence As Boolean, ByVal Column As String, ByVal Id As Object)
        ' Zero amounts add no item; this is how fees and discounts that were folded into the price
        ' disappear.
        If Gross = 0 Then Exit Sub
        ' The new row takes invdet_inv_UniId from the column default set in _PositonChanged, so it
        ' stays inside the filtered view.
        Dim Item As DataRowView = DetailView.AddNew()
        Item("invdet_Amount") = 1
        Item("invdet_GrossPrice") = Gross
        ' The net price equals the gross price unless a VAT rate is found below.
        Item("invdet_NetPrice") = Gross
        Item(Column) = Id
        ' The left joins keep the service even when it has no pretence or no VAT; the missing
        ' values then come back as DBNull.
        Dim s As DataTable = Globals.ExecuteReader("SELECT realserv_UniId, realserv_Name, pretence_Name, vat_UniId FROM istRealizeService LEFT OUTER JOIN istPretence ON pretence_TechId = realserv_pretence_TechId LEFT OUTER JOIN istVAT ON vat_TechId = realserv_vat_TechId WHERE realserv_SysActive = 1 AND realserv_TechId = " & CInt(Globals.DBNull2Zero(realserv_TechId)).ToString)
        If s.Rows.Count > 0 Then
            Item("invdet_realserv_UniId") = s.Rows(0)("realserv_UniId")
            ' The service name is prepended first and the pretence name before it. For example,
            ' pretence P, service S and text " 123 Smith" give "P S 123 Smith".
            If ShowService Then Text = Convert.ToString(s.Rows(0)("realserv_Name")) & Text
            If ShowPretence Then Text = Convert.ToString(s.Rows(0)("pretence_Name")) & " " & Text
            If Not IsDBNull(s.Rows(0)("vat_UniId")) Then
                ' dbo.GetVATUniId is given the service's VAT id and today's date, and the rate row
                ' it returns sets the net price. For example, vat_Multiply 0.25 and gross 12500
                ' give a net price of 10000.
                Dim vat As DataRow = Globals.ExecuteReader("SELECT vat_UniId, vat_Multiply FROM istVAT WHERE vat_UniId = dbo.GetVATUniId(" & CInt(s.Rows(0)("vat_UniId")).ToString & ", GETDATE())").Rows(0)
                Item("invdet_vat_UniId") = vat("vat_UniId")
                Item("invdet_NetPrice") = Math.Round(Gross / (1 + Globals.DBNull2Zero(vat("vat_Multiply"))), 2)
            End If
        End If
        Item("invdet_Name") = Text.Trim
        ' EndEdit commits the new row to istInvoiceDetail; it is saved with the invoice.
        Item.EndEdit()
    End Sub

    ''' <summary>The payment of the saved invoice by a cash receipt (FinanceTool2Invoice).</summary>
    Private Sub PayInBTN_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PayInBTN.Click
        ' Only a current invoice with a positive inv_UniId can be paid.
        If ParentTableCM Is Nothing OrElse ParentTableCM.Count = 0 OrElse CInt(ParentTableCM.Current("inv_UniId")) <= 0 Then Exit Sub
        Dim frm As New FinanceTool2Invoice(New CaltaVik.InvoiceClass(CInt(ParentTableCM.Current("inv_UniId")), Connection))
        ' The payment screen calls AfterPayed once a payment is made.
        frm.AfterPayed = New FinanceTool2.AfterPayedDelegate(AddressOf AfterPayed)
        CType(MdiParent, Object).FormBirth(frm, Me)
    End Sub

    ''' <summary>
    ''' Writes the payment date on the current invoice through a connection of its own, opened and
    ''' closed here, then reloads the list so the date shows.
    ''' </summary>
    Private Sub AfterPayed(ByVal cashrec_uniid As Integer, ByVal inv_uniid As Integer, ByVal CurrencyRate As Decimal, ByVal PaymentDate As System.DateTime)
        Dim Cmd As New SqlCommand("UPDATE istInvoice SET inv_PaymentDate = @PaymentDate WHERE inv_UniId = @inv_UniId", New SqlConnection(Globals.ConnectionString))
        Cmd.Parameters.Add("@PaymentDate", SqlDbType.DateTime).Value = PaymentDate
        Cmd.Parameters.Add("@inv_UniId", SqlDbType.Int).Value = ParentTableCM.Current("inv_UniId")
        Cmd.Connection.Open()
        Cmd.ExecuteNonQuery()
        Cmd.Connection.Close()
        Reload_ParentTable()
    End Sub

    ''' <summary>
    ''' Prints (or exports, with the argument's button) the current invoice on Szamla.rpt and marks
    ''' it printed. Also called by daldelorGenerateInvoice for each generated invoice; Nothing prints
    ''' directly.
    ''' </summary>
    Public Sub daldelorInvoice__Print(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.PrintEventArg) Handles MyBase._Print
        ' Does nothing when there is no current invoice.
        If ParentTableCM Is Nothing OrElse ParentTableCM.Count = 0 Then Exit Sub
        Dim inv_UniId As Integer = CInt(ParentTableCM.Current("inv_UniId"))
        ' The invoice's VAT summary goes on the print beside its items.
        InvoiceDS1.istInvoiceVAT.Clear()
        Globals.ExecuteReader("SELECT * FROM istInvoiceVAT WHERE invvat_inv_UniId = " & inv_UniId.ToString, Connection, InvoiceDS1.istInvoiceVAT)
        ' The print view gets the dataset, a record selection on this invoice, and the UPDATE that
        ' marks it printed. ISNULL makes the first count 1.
        Dim PV As New daldelorPrintView("Szamla.rpt", InvoiceDS1, "{istInvoice.inv_UniId} = " & inv_UniId.ToString, New String() {}, New String() {}, _
            "UPDATE istInvoice SET inv_Printed = 1, inv_PrintCount = ISNULL(inv_PrintCount, 0) + 1 WHERE inv_UniId = " & inv_UniId.ToString, inv_UniId)
        If IsNothing(e) Then
            PV.Print()
        ElseIf e.NavigatorBTN = Enums.NavigatorButtons.PrintPreview Then
            CType(MdiParent, Object).FormBirth(PV, Me)
        ElseIf e.NavigatorBTN = Enums.NavigatorButtons.Print Then
            PV.Print()
        Else
            PV.Export()
        End If
    End Sub

End Class
