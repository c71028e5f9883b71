Imports System.Data.SqlClient
Imports CaltaVik

''' <summary>
''' Supplier invoices and financial settlements (istSupplier) with their items (istSupplierDetail),
''' inland or foreign, as the main menu opens them; one invoice by id, or a new one that the
''' low-cost ticket screen fills in (SetClientFields, n_supp_Price). Their numbers begin with the
''' code of their kind, as the bookkeeping export selects them (SB and SK: supplier invoices inland
''' and foreign, PB and PK: settlements). The form's name is what daldelorFinanceTool asks for.
''' </summary>
Public Class daldelorSupplier
    Inherits CaltaVik.DataForm

    ''' <summary>
    ''' Keeps supplier invoices or settlements of one kind. Each constructor fixes _SupplierType,
    ''' either as given or as read from the prefix of a stored number, before InitializeComponent
    ''' uses it to filter the list by that prefix and to pass the prefix to the insert procedure.
    ''' ParentView over istSupplier feeds the read-only list and the header boxes. DetailView over
    ''' istSupplierDetail feeds the item grid and is narrowed to the current invoice in
    ''' _PositonChanged. _AddNew fills a new header with defaults, and _Save validates it, then
    ''' writes the summed item totals and the forint price into the header row.
    ''' </summary>
    Friend WithEvents SupplierGrid As System.Windows.Forms.DataGrid
    Friend WithEvents HeaderPanel As System.Windows.Forms.Panel
    Friend WithEvents DetailGrid As System.Windows.Forms.DataGrid
    Friend WithEvents c_supp_Number As System.Windows.Forms.TextBox
    Friend WithEvents c_supp_OriginalNumber As System.Windows.Forms.TextBox
    Friend WithEvents supp_client_UniId As System.Windows.Forms.ComboBox
    Friend WithEvents c_supp_Name As System.Windows.Forms.TextBox
    Friend WithEvents c_supp_PostCode As System.Windows.Forms.TextBox
    Friend WithEvents c_supp_City As System.Windows.Forms.TextBox
    Friend WithEvents c_supp_Address As System.Windows.Forms.TextBox
    Friend WithEvents d_supp_MakeOutDate As C1.Win.C1Input.C1DateEdit
    Friend WithEvents d_supp_FulFilmentDate As C1.Win.C1Input.C1DateEdit
    Friend WithEvents d_supp_DeadlineDate As C1.Win.C1Input.C1DateEdit
    Friend WithEvents supp_curr_UniId As System.Windows.Forms.ComboBox
    Friend WithEvents supp_paymode_UniId As System.Windows.Forms.ComboBox
    Friend WithEvents supp_country_UniId As System.Windows.Forms.ComboBox
    Friend WithEvents supp_pretence_UniId As System.Windows.Forms.ComboBox
    Friend WithEvents n_supp_CurrRateFulFill As System.Windows.Forms.TextBox
    Friend WithEvents c_supp_CommentHeader As System.Windows.Forms.TextBox
    Public WithEvents n_supp_Price As System.Windows.Forms.TextBox
    Friend WithEvents PayOutBTN As System.Windows.Forms.Button
    Friend WithEvents SupplierDS1 As Finance.SupplierDS
    Friend WithEvents ClientTable As System.Data.DataTable
    Friend WithEvents CurrencyTable As System.Data.DataTable
    Friend WithEvents PaymentModeTable As System.Data.DataTable
    Friend WithEvents CountryTable As System.Data.DataTable
    Friend WithEvents PretenceTable As System.Data.DataTable
    Friend WithEvents SupplierDA As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SupplierDetailDA As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents DetailView As System.Data.DataView

    ''' <summary>
    ''' Its integer value indexes NumberPrefix, so it has to be set before InitializeComponent reads
    ''' it for the select and insert prefixes.
    ''' </summary>
    Private _SupplierType As Enums.SupplierType

    ''' <summary>Number prefixes of the kinds, in the order of Enums.SupplierType.</summary>
    Private Shared ReadOnly NumberPrefix() As String = {"SB", "SK", "PB", "PK"}

    ''' <summary>Columns the insert and update procedures take.</summary>
    Private Const EditedColumns As String = "supp_supptype_UniId:Int supp_paymode_UniId:Int supp_curr_UniId:Int supp_office_UniId:Int supp_user_UniId:Int " & _
        "supp_client_UniId:Int supp_OriginalNumber:NVarChar supp_Name:NVarChar supp_PostCode:NVarChar supp_City:NVarChar supp_Address:NVarChar " & _
        "supp_country_UniId:Int supp_MakeOutDate:DateTime supp_OriginalMakeOutDate:DateTime supp_FulFilmentDate:DateTime supp_DeadlineDate:DateTime " & _
        "supp_Price:Money supp_PriceHUF:Money supp_NetPrice:Money supp_VATPrice:Money supp_VAT_UniId:Int supp_CommentHeader:NVarChar supp_MainPassanger:NVarChar supp_fp_UniId:Int supp_pretence_UniId:Int supp_CurrRateFulFill:Decimal"

    ''' <summary>The invoices of one kind, as the main menu opens them.</summary>
    Public Sub New(ByVal SupplierType As Enums.SupplierType)
        MyBase.New()
        _SupplierType = SupplierType
        InitializeComponent()
    End Sub

    ''' <summary>The invoices of one kind, opened for a new one (FormType Edit).</summary>
    Public Sub New(ByVal SupplierType As Enums.SupplierType, ByVal FormType As Enums.FormTypes)
        ' With id 0 the list select takes its prefix branch (@supp_UniId = 0), so every invoice of
        ' the kind is listed.
        MyBase.New(0, FormType)
        _SupplierType = SupplierType
        InitializeComponent()
    End Sub

    ''' <summary>One invoice, opened by its id; its kind is read from its number.</summary>
    Public Sub New(ByVal supp_UniId As Integer, ByVal FormType As Enums.FormTypes)
        MyBase.New(supp_UniId, FormType)
        ' ISNULL covers a null number, and & "" turns an absent result into an empty string. A
        ' number with no known prefix therefore keeps the SupplierInterior kind set below.
        Dim Number As String = CStr(Globals.ExecuteScalar("SELECT ISNULL(supp_Number, '') FROM istSupplier WHERE supp_UniId=" & supp_UniId.ToString, Nothing, False) & "")
        _SupplierType = Enums.SupplierType.SupplierInterior
        ' Example: "pb000123" is upper-cased, fails SB and SK, and matches PB at i = 2, so the
        ' kind becomes enum value 2 and the loop stops.
        For i As Integer = 0 To NumberPrefix.Length - 1
            If Number.ToUpper.StartsWith(NumberPrefix(i)) Then _SupplierType = CType(i, Enums.SupplierType) : Exit For
        Next
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Each label sits 3 pixels lower than a box placed at the same y and is 92 pixels wide,
    ''' leaving room before the boxes at x 100 and 472.
    ''' </summary>
    Private Sub AddLabel(ByVal Text As String, ByVal x As Integer, ByVal y As Integer)
        Dim l As New System.Windows.Forms.Label
        l.Text = Text
        l.Location = New System.Drawing.Point(x, y + 3)
        l.Size = New System.Drawing.Size(92, 18)
        HeaderPanel.Controls.Add(l)
    End Sub

    ''' <summary>
    ''' Binds the control's Prop to Column of ParentView, so every header box follows the current
    ''' invoice row. Combo boxes are given their lookup table by Lookup earlier in
    ''' InitializeComponent, before their SelectedValue is bound here.
    ''' </summary>
    Private Sub Place(ByVal c As System.Windows.Forms.Control, ByVal Name As String, ByVal x As Integer, ByVal y As Integer, ByVal w As Integer, ByVal Tag As String, ByVal Prop As String, ByVal Column As String)
        c.Name = Name
        c.Location = New System.Drawing.Point(x, y)
        c.Size = New System.Drawing.Size(w, 20)
        c.Tag = Tag
        c.DataBindings.Add(New System.Windows.Forms.Binding(Prop, Me.ParentView, Column))
        HeaderPanel.Controls.Add(c)
    End Sub

    ''' <summary>
    ''' The table starts empty with an integer id column and a text column. Its rows come later from
    ''' AddAssistantView in _InitializeDataForm. DropDownList allows no typed text, so only listed
    ''' ids can be stored.
    ''' </summary>
    Private Sub Lookup(ByVal c As System.Windows.Forms.ComboBox, ByVal Table As DataTable, ByVal Display As String, ByVal Value As String)
        Table.Columns.Add(Value, GetType(Integer))
        Table.Columns.Add(Display, GetType(String))
        c.DataSource = Table
        c.DisplayMember = Display
        c.ValueMember = Value
        c.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    End Sub

    Private Sub InitializeComponent()
        Me.SupplierDS1 = New Finance.SupplierDS
        Me.ClientTable = New System.Data.DataTable("istClient")
        Me.CurrencyTable = New System.Data.DataTable("istCurrency")
        Me.PaymentModeTable = New System.Data.DataTable("istPaymentMode")
        Me.CountryTable = New System.Data.DataTable("istCountry")
        Me.PretenceTable = New System.Data.DataTable("istPretence")
        Me.SupplierGrid = New System.Windows.Forms.DataGrid
        Me.HeaderPanel = New System.Windows.Forms.Panel
        Me.DetailGrid = New System.Windows.Forms.DataGrid
        Me.DetailView = New System.Data.DataView
        Me.c_supp_Number = New System.Windows.Forms.TextBox
        Me.c_supp_OriginalNumber = New System.Windows.Forms.TextBox
        Me.supp_client_UniId = New System.Windows.Forms.ComboBox
        Me.c_supp_Name = New System.Windows.Forms.TextBox
        Me.c_supp_PostCode = New System.Windows.Forms.TextBox
        Me.c_supp_City = New System.Windows.Forms.TextBox
        Me.c_supp_Address = New System.Windows.Forms.TextBox
        Me.d_supp_MakeOutDate = New C1.Win.C1Input.C1DateEdit
        Me.d_supp_FulFilmentDate = New C1.Win.C1Input.C1DateEdit
        Me.d_supp_DeadlineDate = New C1.Win.C1Input.C1DateEdit
        Me.supp_curr_UniId = New System.Windows.Forms.ComboBox
        Me.supp_paymode_UniId = New System.Windows.Forms.ComboBox
        Me.supp_country_UniId = New System.Windows.Forms.ComboBox
        Me.supp_pretence_UniId = New System.Windows.Forms.ComboBox
        Me.n_supp_CurrRateFulFill = New System.Windows.Forms.TextBox
        Me.c_supp_CommentHeader = New System.Windows.Forms.TextBox
        Me.n_supp_Price = New System.Windows.Forms.TextBox
        Me.SupplierDA = New System.Data.SqlClient.SqlDataAdapter
        Me.SupplierDetailDA = New System.Data.SqlClient.SqlDataAdapter
        CType(Me.SupplierGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DetailGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.HeaderPanel.SuspendLayout()
        Me.SuspendLayout()
        Me.ParentView.Table = Me.SupplierDS1.istSupplier
        Me.DetailView.Table = Me.SupplierDS1.istSupplierDetail
        Lookup(Me.supp_client_UniId, Me.ClientTable, "client_Name", "client_UniId")
        Lookup(Me.supp_curr_UniId, Me.CurrencyTable, "curr_Name", "curr_UniId")
        Lookup(Me.supp_paymode_UniId, Me.PaymentModeTable, "paymode_NameHun", "paymode_UniId")
        Lookup(Me.supp_country_UniId, Me.CountryTable, "country_NameHun", "country_UniId")
        Lookup(Me.supp_pretence_UniId, Me.PretenceTable, "pretence_Name", "pretence_UniId")
        '
        'SupplierGrid
        '
        Me.SupplierGrid.CaptionText = "Szállítói számlák"
        Me.SupplierGrid.DataSource = Me.ParentView
        Me.SupplierGrid.Dock = System.Windows.Forms.DockStyle.Top
        Me.SupplierGrid.Name = "SupplierGrid"
        Me.SupplierGrid.ReadOnly = True
        Me.SupplierGrid.Size = New System.Drawing.Size(760, 170)
        Me.SupplierGrid.Tag = "CONTROL"
        '
        'HeaderPanel
        '
        Me.HeaderPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.HeaderPanel.Name = "HeaderPanel"
        Me.HeaderPanel.Size = New System.Drawing.Size(760, 214)
        AddLabel("Sorszám", 8, 8)
        Place(Me.c_supp_Number, "c_supp_Number", 100, 8, 110, "CONTROL", "Text", "supp_Number")
        Me.c_supp_Number.ReadOnly = True
        Place(Me.c_supp_OriginalNumber, "c_supp_OriginalNumber", 214, 8, 146, "INPUT-SEARCH", "Text", "supp_OriginalNumber")
        AddLabel("Szállító", 8, 34)
        Place(Me.supp_client_UniId, "supp_client_UniId", 100, 34, 260, "INPUT", "SelectedValue", "supp_client_UniId")
        AddLabel("Név", 8, 60)
        Place(Me.c_supp_Name, "c_supp_Name", 100, 60, 260, "INPUT-SEARCH", "Text", "supp_Name")
        AddLabel("Cím", 8, 86)
        Place(Me.c_supp_PostCode, "c_supp_PostCode", 100, 86, 50, "INPUT", "Text", "supp_PostCode")
        Place(Me.c_supp_City, "c_supp_City", 154, 86, 206, "INPUT", "Text", "supp_City")
        Place(Me.c_supp_Address, "c_supp_Address", 100, 112, 260, "INPUT", "Text", "supp_Address")
        AddLabel("Megjegyzés", 8, 138)
        Place(Me.c_supp_CommentHeader, "c_supp_CommentHeader", 100, 136, 260, "INPUT", "Text", "supp_CommentHeader")
        AddLabel("Kiállítás", 380, 8)
        Place(Me.d_supp_MakeOutDate, "d_supp_MakeOutDate", 472, 8, 120, "INPUT", "Value", "supp_MakeOutDate")
        AddLabel("Teljesítés", 380, 34)
        Place(Me.d_supp_FulFilmentDate, "d_supp_FulFilmentDate", 472, 34, 120, "INPUT", "Value", "supp_FulFilmentDate")
        AddLabel("Fizetési határidő", 380, 60)
        Place(Me.d_supp_DeadlineDate, "d_supp_DeadlineDate", 472, 60, 120, "INPUT", "Value", "supp_DeadlineDate")
        AddLabel("Pénznem", 380, 86)
        Place(Me.supp_curr_UniId, "supp_curr_UniId", 472, 86, 120, "INPUT", "SelectedValue", "supp_curr_UniId")
        AddLabel("Fizetési mód", 380, 112)
        Place(Me.supp_paymode_UniId, "supp_paymode_UniId", 472, 112, 180, "INPUT", "SelectedValue", "supp_paymode_UniId")
        AddLabel("Végösszeg", 380, 138)
        Place(Me.n_supp_Price, "n_supp_Price", 472, 136, 120, "INPUT", "Text", "supp_Price")
        ' The country and the pretence give the supplier invoice its ledger number in the bookkeeping export, the rate its amount in HUF.
        AddLabel("Ország", 8, 162)
        Place(Me.supp_country_UniId, "supp_country_UniId", 100, 162, 260, "INPUT", "SelectedValue", "supp_country_UniId")
        AddLabel("Jogcím", 380, 162)
        Place(Me.supp_pretence_UniId, "supp_pretence_UniId", 472, 162, 260, "INPUT", "SelectedValue", "supp_pretence_UniId")
        AddLabel("Árfolyam", 8, 188)
        Place(Me.n_supp_CurrRateFulFill, "n_supp_CurrRateFulFill", 100, 188, 120, "INPUT", "Text", "supp_CurrRateFulFill")
        Me.PayOutBTN = New System.Windows.Forms.Button
        Me.PayOutBTN.Name = "PayOutBTN"
        Me.PayOutBTN.Text = "Kifizetés"
        Me.PayOutBTN.Location = New System.Drawing.Point(600, 134)
        Me.PayOutBTN.Size = New System.Drawing.Size(100, 24)
        HeaderPanel.Controls.Add(Me.PayOutBTN)
        Me.n_supp_Price.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        For Each d As C1.Win.C1Input.C1DateEdit In New C1.Win.C1Input.C1DateEdit() {Me.d_supp_MakeOutDate, Me.d_supp_FulFilmentDate, Me.d_supp_DeadlineDate}
            d.FormatType = C1.Win.C1Input.FormatTypeEnum.ShortDate
        Next
        '
        'DetailGrid
        '
        Me.DetailGrid.CaptionText = "Számlatételek"
        Me.DetailGrid.DataSource = Me.DetailView
        Me.DetailGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DetailGrid.Name = "DetailGrid"
        Me.DetailGrid.Tag = "INPUT"
        ' The columns a user fills, the keys left out.
        Me.DetailGrid.TableStyles.Add(LineStyle("istSupplierDetail", "suppdet_VAT_UniId:ÁFA:50", "suppdet_NetPrice:Nettó:90", "suppdet_VATPrice:ÁFA összeg:90", "suppdet_PositionNumber:Pozíciószám:100", "suppdet_ReservationNumber:Foglalásszám:100", "suppdet_Comment:Megjegyzés:250"))
        '
        'SupplierDA
        '
        Me.SupplierDA.SelectCommand = New SqlCommand("SELECT * FROM istSupplier WHERE (@supp_UniId > 0 AND supp_UniId = @supp_UniId) OR (@supp_UniId = 0 AND supp_Number LIKE @Prefix)", Me.Connection)
        Me.SupplierDA.SelectCommand.Parameters.Add(New SqlParameter("@supp_UniId", SqlDbType.Int, 4)).Value = Me.ID
        Me.SupplierDA.SelectCommand.Parameters.Add(New SqlParameter("@Prefix", SqlDbType.NVarChar, 10)).Value = NumberPrefix(CInt(_SupplierType)) & "%"
        Me.SupplierDA.InsertCommand = New SqlCommand("[istSupplierSP_Insert]", Me.Connection)
        Me.SupplierDA.InsertCommand.CommandType = CommandType.StoredProcedure
        Me.SupplierDA.InsertCommand.Parameters.Add(New SqlParameter("@Prefix", SqlDbType.NVarChar, 10)).Value = NumberPrefix(CInt(_SupplierType))
        Me.SupplierDA.UpdateCommand = New SqlCommand("[istSupplierSP_Update]", Me.Connection)
        Me.SupplierDA.UpdateCommand.CommandType = CommandType.StoredProcedure
        For Each Cmd As SqlCommand In New SqlCommand() {Me.SupplierDA.InsertCommand, Me.SupplierDA.UpdateCommand}
            For Each Spec As String In EditedColumns.Split(" "c)
                Dim Parts() As String = Spec.Split(":"c)
                Cmd.Parameters.Add(New SqlParameter("@" & Parts(0), CType([Enum].Parse(GetType(SqlDbType), Parts(1)), SqlDbType), 0, Parts(0)))
            Next
        Next
        Me.SupplierDA.UpdateCommand.Parameters.Add(New SqlParameter("@Original_supp_UniId", SqlDbType.Int, 4, ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "supp_UniId", DataRowVersion.Original, Nothing))
        '
        'SupplierDetailDA
        '
        Me.SupplierDetailDA.SelectCommand = New SqlCommand("SELECT * FROM istSupplierDetail WHERE suppdet_supp_UniId = @suppdet_supp_UniId", Me.Connection)
        Me.SupplierDetailDA.SelectCommand.Parameters.Add(New SqlParameter("@suppdet_supp_UniId", SqlDbType.Int, 4))
        Dim DetailBuilder As New SqlCommandBuilder(Me.SupplierDetailDA)
        '
        'daldelorSupplier
        '
        Me.ClientSize = New System.Drawing.Size(760, 520)
        Me.Controls.Add(Me.DetailGrid)
        Me.Controls.Add(Me.HeaderPanel)
        Me.Controls.Add(Me.SupplierGrid)
        Me.Name = "daldelorSupplier"
        Me.Text = "Szállítói számlák"
        CType(Me.SupplierGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DetailGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.HeaderPanel.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub

    ''' <summary>
    ''' Order matters here: the lookup rows are loaded before the invoices are read, so the bound
    ''' combo boxes can show the stored ids of the first row.
    ''' </summary>
    Private Sub daldelorSupplier__InitializeDataForm() Handles MyBase._InitializeDataForm
        SetNaviButtons(True, True, True, False, False, False, True)
        AddAssistantView("SELECT client_UniId, client_Name FROM istClient WHERE client_SysActive = 1 AND client_Supplier = 1 ORDER BY client_Name", ClientTable, "--- Üres ---", 1)
        AddAssistantView("SELECT curr_UniId, curr_Name FROM istCurrency WHERE curr_SysActive = 1 ORDER BY curr_UniId", CurrencyTable, "", -1)
        AddAssistantView("SELECT paymode_UniId, paymode_NameHun FROM istPaymentMode WHERE paymode_SysActive = 1 ORDER BY paymode_NameHun", PaymentModeTable, "", -1)
        AddAssistantView("SELECT country_UniId, country_NameHun FROM istCountry WHERE country_SysActive = 1 ORDER BY country_NameHun", CountryTable, "--- Üres ---", 1)
        ' The pretences of supplier invoices (istPretenceType 2).
        AddAssistantView("SELECT pretence_UniId, pretence_Name FROM istPretence WHERE pretence_SysActive = 1 AND pretence_pretencetype_UniId = 2 ORDER BY pretence_Name", PretenceTable, "--- Üres ---", 1)
        ' The grid bound to ParentView in InitializeComponent is unbound before the rows are read
        ' and handed to ShowListWhileBrowsing, the same way the stock move screen binds its list.
        SupplierGrid.DataSource = Nothing
        SetParentDataSource(SupplierDA, "supp_Number DESC", "")
        ShowListWhileBrowsing(SupplierGrid, c_supp_Number)
        ' Items are tied to invoices by supp_UniId = suppdet_supp_UniId, the same pair of columns
        ' DetailView filters on when the position changes.
        AddChildDataSource(SupplierDS1.istSupplierDetail, SupplierDetailDA, "supp_UniId", "suppdet_supp_UniId", True)
    End Sub

    ''' <summary>
    ''' With no current invoice, the filter on id 0 hides the items of every saved invoice.
    ''' Otherwise, for example, invoice 57 gives the filter "suppdet_supp_UniId = 57". _AddNew also
    ''' calls this handler directly.
    ''' </summary>
    Private Sub daldelorSupplier__PositonChanged() Handles MyBase._PositonChanged
        If ParentTableCM Is Nothing OrElse ParentTableCM.Count = 0 Then
            DetailView.RowFilter = "suppdet_supp_UniId = 0"
        Else
            DetailView.RowFilter = "suppdet_supp_UniId = " & ParentTableCM.Current("supp_UniId").ToString
            ' Items added in the grid belong to the current invoice (and stay in its view).
            SupplierDS1.istSupplierDetail.Columns("suppdet_supp_UniId").DefaultValue = ParentTableCM.Current("supp_UniId")
        End If
    End Sub

    ''' <summary>Each item keeps its own texts (a comment clicked or Tabbed into took the one typed last).</summary>
    Private Sub DetailGrid_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DetailGrid.CurrentCellChanged
        PutBackEditBoxes(DetailGrid)
    End Sub

    ''' <summary>The new line of an invoice with no items is taken as the grid is entered (the first cell typed was lost).</summary>
    Private Sub DetailGrid_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles DetailGrid.Enter
        TakeNewLine(DetailGrid)
    End Sub

    Private Sub daldelorSupplier__AddNew() Handles MyBase._AddNew
        ' A new invoice dated today, in HUF (rate 1).
        ParentTableCM.Current("supp_MakeOutDate") = Today
        ParentTableCM.Current("supp_OriginalMakeOutDate") = Today
        ParentTableCM.Current("supp_FulFilmentDate") = Today
        ' Example: an invoice made out on a Monday falls due on the Tuesday of the following week.
        ParentTableCM.Current("supp_DeadlineDate") = Today.AddDays(8)
        ParentTableCM.Current("supp_curr_UniId") = 1
        ' Its kind (istSupplierType): 1 supplier invoice, 2 financial settlement.
        ParentTableCM.Current("supp_supptype_UniId") = CInt(_SupplierType) \ 2 + 1
        ParentTableCM.Current("supp_paymode_UniId") = 1
        ParentTableCM.Current("supp_Price") = 0
        ParentTableCM.Current("supp_CurrRateFulFill") = 1
        ' MdiParent is used late-bound through Object, so the parent form must expose
        ' OfficeTechID_Client and User_View at run time, or the call fails with a missing-member
        ' error.
        ParentTableCM.Current("supp_office_UniId") = CType(MdiParent, Object).OfficeTechID_Client
        ParentTableCM.Current("supp_user_UniId") = CType(MdiParent, Object).User_View.UniId
        ' The bound date boxes take the dates now, so that saving doesn't write their empty values back.
        ParentTableCM.Refresh()
        ' Called directly so that the item filter and the items' default key follow the new row at
        ' once.
        daldelorSupplier__PositonChanged()
        HideEditBoxes(DetailGrid)
    End Sub

    ''' <summary>
    ''' Shows the partner and the address set on the current row by a caller (the low-cost ticket
    ''' screen fills them in through ParentTableCM).
    ''' </summary>
    Public Sub SetClientFields()
        ' Copies the current row's values into the boxes, so the caller must set the row's columns
        ' first. With no row it returns without effect.
        If ParentTableCM Is Nothing OrElse ParentTableCM.Count = 0 Then Exit Sub
        supp_client_UniId.SelectedValue = ParentTableCM.Current("supp_client_UniId")
        c_supp_Name.Text = ParentTableCM.Current("supp_Name").ToString
        c_supp_PostCode.Text = ParentTableCM.Current("supp_PostCode").ToString
        c_supp_City.Text = ParentTableCM.Current("supp_City").ToString
        c_supp_Address.Text = ParentTableCM.Current("supp_Address").ToString
    End Sub

    ''' <summary>
    ''' SelectionChangeCommitted fires only on a choice made by the user, so SetClientFields setting
    ''' SelectedValue never overwrites the name. An entry with an id of zero or less leaves the
    ''' typed name as it is.
    ''' </summary>
    Private Sub supp_client_UniId_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles supp_client_UniId.SelectionChangeCommitted
        If Not IsNothing(supp_client_UniId.SelectedValue) AndAlso CInt(supp_client_UniId.SelectedValue) > 0 Then
            c_supp_Name.Text = supp_client_UniId.Text
        End If
    End Sub

    ''' <summary>The payment of the saved supplier invoice by a cash receipt (FinanceTool2Supplier).</summary>
    Private Sub PayOutBTN_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PayOutBTN.Click
        ' Only an invoice already stored (supp_UniId above zero) can be paid; otherwise the click
        ' does nothing and shows no message.
        If ParentTableCM Is Nothing OrElse ParentTableCM.Count = 0 OrElse CInt(ParentTableCM.Current("supp_UniId")) <= 0 Then Exit Sub
        Dim frm As New FinanceTool2Supplier(New CaltaVik.SupplierClass(CInt(ParentTableCM.Current("supp_UniId")), Connection))
        ' FormBirth is also called late-bound on the parent form, which opens the payment form for
        ' this one.
        CType(MdiParent, Object).FormBirth(frm, Me)
    End Sub

    ''' <summary>
    ''' As on the stock screen, both checks always run, so each invalid box is marked in one pass.
    ''' </summary>
    Private Sub daldelorSupplier__Save(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.SaveEventArg) Handles MyBase._Save
        If c_supp_Name.Text.Trim.Length = 0 Then
            Me.ErrorProvider.SetError(c_supp_Name, Globals.GetMessage(29))
            e.Cancel = True
        Else
            Me.ErrorProvider.SetError(c_supp_Name, "")
        End If
        If Not IsNumeric(n_supp_Price.Text) Then
            Me.ErrorProvider.SetError(n_supp_Price, Globals.GetMessage(29))
            e.Cancel = True
        Else
            Me.ErrorProvider.SetError(n_supp_Price, "")
        End If
        ' A refused save leaves the header totals untouched, and CDec below only ever sees text
        ' that passed IsNumeric.
        If e.Cancel Then Exit Sub
        ' The items' net and VAT summed into the header (as SupplierModel.Calculate sums them), the total in forints at its rate.
        ParentTableCM.Current("supp_NetPrice") = SupplierDS1.istSupplierDetail.Compute("SUM(suppdet_NetPrice)", DetailView.RowFilter)
        ParentTableCM.Current("supp_VATPrice") = SupplierDS1.istSupplierDetail.Compute("SUM(suppdet_VATPrice)", DetailView.RowFilter)
        ' Uses the typed total rather than the row's supp_Price, so a value the binding hasn't
        ' written back yet still counts. Example: a total of 100 at rate 380 gives 38000 forints.
        ParentTableCM.Current("supp_PriceHUF") = CDec(n_supp_Price.Text) * Globals.DBNull2Zero(ParentTableCM.Current("supp_CurrRateFulFill"))
    End Sub

End Class
