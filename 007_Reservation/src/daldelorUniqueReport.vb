Imports System.Data.SqlClient

''' <summary>
''' One-off documents (order, purchase order, schedule, confirmation, proposal) opened from the
''' main menu; the report type says which one. A document names its addressee and passenger, the
''' trip, its head counts and services; picking a reservation fills them from it. It prints to
''' the print view (Nemet_EgyediNyomtatvany) under its own title.
''' </summary>
Public Class daldelorUniqueReport
    Inherits CaltaVik.DataForm

    ''' <summary>
    ''' Set once in the constructor. Its integer value picks the title from Titles and filters the
    ''' select procedure to this type's documents. It is also stamped on new rows and passed to the
    ''' print view as "Tipus". Titles has five entries, so only values 0 to 4 have one.
    ''' </summary>
    Private _ReportType As CaltaVik.Enums.UniqueReportType
    Friend WithEvents UniqueReportDS As New UniqueReportDS
    Friend WithEvents UniqueReportDA As New SqlDataAdapter
    ''' <summary>
    ''' Bound to the same ParentView as the text boxes, so picking a number here moves the boxes to
    ''' that document.
    ''' </summary>
    Friend WithEvents UniqueReportList As New ListBox
    ''' <summary>
    ''' Created in InitializeComponent under the number box. It gets its list and its binding to
    ''' unirep_res_TechId only in the _InitializeDataForm handler.
    ''' </summary>
    Friend WithEvents n_unirep_res_TechId As New ComboBox
    ''' <summary>The reservations to pick from (number only; the report's istReservation holds the whole row).</summary>
    Private ReservationList As New DataTable("ReservationList")

    ''' <summary>The documents' titles by UniqueReportType, as the menu names them.</summary>
    Private Shared ReadOnly Titles As String() = {"Egyedi megrendelő", "Megrendelőlap", "Egyedi voucher", "Egyedi visszaigazolás", "Egyedi ajánlatkérés"}

    ''' <summary>The fields: column, caption, multi-line.</summary>
    Private Shared ReadOnly Fields As String(,) = { _
        {"unirep_Number", "Sorszám"}, {"unirep_Date", "Dátum"}, {"unirep_ReservationNumber", "Foglalás"}, {"unirep_PositionNumber", "Pozíciószám"}, _
        {"unirep_Name", "Címzett"}, {"unirep_PostCode", "Irányítószám"}, {"unirep_City", "Település"}, {"unirep_Address", "Cím"}, _
        {"unirep_Telephone", "Telefon"}, {"unirep_Fax", "Fax"}, {"unirep_Email", "E-mail"}, _
        {"unirep_PassName", "Utas"}, {"unirep_PassPostCode", "Utas irányítószáma"}, {"unirep_PassCity", "Utas települése"}, {"unirep_PassAddress", "Utas címe"}, _
        {"unirep_ProgramName", "Program"}, {"unirep_TripFrom", "Utazás kezdete"}, {"unirep_TripTo", "Utazás vége"}, _
        {"unirep_Headcount", "Felnőtt"}, {"unirep_ChildCount", "Gyermek"}, {"unirep_Infantcount", "Csecsemő"}, _
        {"unirep_Services", "Szolgáltatások"}, {"unirep_Comment", "Megjegyzés"}}

    ''' <summary>
    ''' _ReportType must be set before InitializeComponent, which reads it for the title and the
    ''' select parameter.
    ''' </summary>
    Public Sub New(ByVal ReportType As CaltaVik.Enums.UniqueReportType)
        MyBase.New()
        _ReportType = ReportType
        InitializeComponent()
    End Sub

    Public ReadOnly Property ReportType() As CaltaVik.Enums.UniqueReportType
        Get
            Return _ReportType
        End Get
    End Property

    Private Sub InitializeComponent()
        Me.SuspendLayout()
        Me.Name = "daldelorUniqueReport"
        Me.Text = Titles(CInt(_ReportType))
        Me.ClientSize = New Drawing.Size(640, 680)
        ParentView.Table = UniqueReportDS.istUniqueReport
        UniqueReportList.SetBounds(8, 8, 180, 664)
        UniqueReportList.Name = "UniqueReportList"
        UniqueReportList.DataSource = ParentView
        UniqueReportList.DisplayMember = "unirep_Number"
        Controls.Add(UniqueReportList)
        Dim Top As Integer = 8
        For i As Integer = 0 To Fields.GetUpperBound(0)
            Dim Column As String = Fields(i, 0)
            Dim Lines As Integer = IIf(Column = "unirep_Services" Or Column = "unirep_Comment", 4, 1)
            Dim Caption As New Label
            Caption.SetBounds(196, Top + 3, 130, 16)
            Caption.Text = Fields(i, 1)
            Controls.Add(Caption)
            Dim Box As New TextBox
            Box.Name = "c_" & Column
            Box.SetBounds(330, Top, 300, 20 * Lines)
            Box.Multiline = Lines > 1
            ' The addressee's name is what a search looks for.
            Box.Tag = IIf(Column = "unirep_Number" Or Column = "unirep_Date", "", IIf(Column = "unirep_Name", "INPUT-SEARCH", "INPUT"))
            ' An empty field is an empty (null) value, a date or a count as much as a text.
            AddHandler Box.DataBindings.Add("Text", ParentView, Column, True).Parse, AddressOf EmptyIsNull
            Controls.Add(Box)
            Top += 20 * Lines + 2
            If Column = "unirep_Number" Then
                ' The reservation the document is made for: it fills the fields below.
                Dim ResCaption As New Label
                ResCaption.SetBounds(196, Top + 3, 130, 16)
                ResCaption.Text = "Foglalás kiválasztása"
                Controls.Add(ResCaption)
                n_unirep_res_TechId.Name = "n_unirep_res_TechId"
                n_unirep_res_TechId.SetBounds(330, Top, 300, 20)
                n_unirep_res_TechId.DropDownStyle = ComboBoxStyle.DropDownList
                n_unirep_res_TechId.Tag = "INPUT"
                Controls.Add(n_unirep_res_TechId)
                Top += 24
            End If
        Next

        ' The adapter: the procedures take every unirep_ column of the document.
        UniqueReportDA.SelectCommand = New SqlCommand("[istUniqueReportSP_Select]")
        UniqueReportDA.SelectCommand.CommandType = CommandType.StoredProcedure
        UniqueReportDA.SelectCommand.Parameters.Add("@unirep_unireptype_UniId", SqlDbType.Int).Value = CInt(_ReportType)
        UniqueReportDA.SelectCommand.Parameters.Add("@unirep_Name", SqlDbType.NVarChar, 100)
        UniqueReportDA.InsertCommand = New SqlCommand("[istUniqueReportSP_Insert]")
        UniqueReportDA.UpdateCommand = New SqlCommand("[istUniqueReportSP_Update]")
        For Each Cmd As SqlCommand In New SqlCommand() {UniqueReportDA.InsertCommand, UniqueReportDA.UpdateCommand}
            Cmd.CommandType = CommandType.StoredProcedure
            For Each Col As DataColumn In UniqueReportDS.istUniqueReport.Columns
                If Col.ColumnName.StartsWith("unirep_") AndAlso Col.ColumnName <> "unirep_UniId" Then
                    Cmd.Parameters.Add(New SqlParameter("@" & Col.ColumnName, ParameterType(Col.DataType), 0, Col.ColumnName))
                End If
            Next
        Next
        UniqueReportDA.UpdateCommand.Parameters.Add(New SqlParameter("@Original_unirep_UniId", SqlDbType.Int, 4, ParameterDirection.Input, False, 0, 0, "unirep_UniId", DataRowVersion.Original, Nothing))
        UniqueReportDA.DeleteCommand = New SqlCommand("[istUniqueReportSP_Delete]")
        UniqueReportDA.DeleteCommand.CommandType = CommandType.StoredProcedure
        UniqueReportDA.DeleteCommand.Parameters.Add(New SqlParameter("@Original_unirep_UniId", SqlDbType.Int, 4, ParameterDirection.Input, False, 0, 0, "unirep_UniId", DataRowVersion.Original, Nothing))
        Me.ResumeLayout(False)
    End Sub

    ''' <summary>
    ''' This is the Parse handler of every text box binding. An empty string becomes DBNull, so
    ''' clearing a date or count box stores null instead of trying to convert "" to the column type.
    ''' Text of only spaces is not empty and passes unchanged, as do non-string values.
    ''' </summary>
    Private Shared Sub EmptyIsNull(ByVal sender As Object, ByVal e As ConvertEventArgs)
        If TypeOf e.Value Is String AndAlso CStr(e.Value) = "" Then e.Value = DBNull.Value
    End Sub

    ''' <summary>
    ''' Picks the SqlDbType for each insert and update parameter from the column's .NET type. Any
    ''' type other than these four is sent as NVarChar.
    ''' </summary>
    Private Shared Function ParameterType(ByVal t As Type) As SqlDbType
        If t Is GetType(Integer) Then Return SqlDbType.Int
        If t Is GetType(Byte) Then Return SqlDbType.TinyInt
        If t Is GetType(Boolean) Then Return SqlDbType.Bit
        If t Is GetType(Date) Then Return SqlDbType.DateTime
        Return SqlDbType.NVarChar
    End Function

    ''' <summary>
    ''' Documents load newest first by unirep_UniId DESC. Active reservations fill ReservationList,
    ''' which the combo box shows by number and returns as res_TechId.
    ''' </summary>
    Private Sub daldelorUniqueReport__InitializeDataForm() Handles MyBase._InitializeDataForm
        SetNaviButtons(True, True, True, True, True, True, True)
        SetParentDataSource(UniqueReportDA, "unirep_UniId DESC", "")
        AddAssistantView("SELECT res_TechId, res_Number FROM istReservation WHERE res_SysActive = 1 ORDER BY res_Number", ReservationList, "--- Üres ---", 1)
        n_unirep_res_TechId.DataSource = ReservationList
        n_unirep_res_TechId.DisplayMember = "res_Number"
        n_unirep_res_TechId.ValueMember = "res_TechId"
        ' Bound only after DataSource and ValueMember are set, so SelectedValue maps to res_TechId
        ' values.
        n_unirep_res_TechId.DataBindings.Add("SelectedValue", ParentView, "unirep_res_TechId")
    End Sub

    ''' <summary>
    ''' A new document gets this form's type and the logged-in user. It gets 0 as its reservation
    ''' id, the same value the print handler uses when the id is null, and zero head counts.
    ''' </summary>
    Private Sub daldelorUniqueReport__AddNew() Handles MyBase._AddNew
        With ParentTableCM.Current
            .Item("unirep_unireptype_UniId") = CInt(_ReportType)
            .Item("unirep_user_TechId") = CaltaVik.Globals.UserTechIdLogged
            .Item("unirep_res_TechId") = 0
            .Item("unirep_Headcount") = 0
            .Item("unirep_ChildCount") = 0
            .Item("unirep_Infantcount") = 0
        End With
    End Sub

    Private Sub daldelorUniqueReport__Save(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.SaveEventArg) Handles MyBase._Save
        ' A document needs its addressee.
        Dim Name As Control = Controls("c_unirep_Name")
        ' Trim makes a name of only spaces count as missing. Cancelling the save leaves the row in
        ' edit.
        If Name.Text.Trim = "" Then
            ErrorProvider.SetError(Name, "Adja meg a címzett nevét.")
            e.Cancel = True
        Else
            ' Clears any earlier error mark once a name is given.
            ErrorProvider.SetError(Name, "")
        End If
    End Sub

    ''' <summary>A reservation picked while editing fills the document from its data, passengers and services.</summary>
    Private Sub n_unirep_res_TechId_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles n_unirep_res_TechId.SelectionChangeCommitted
        ' SelectionChangeCommitted fires only on a user's choice, not when binding changes the
        ' selection. Picking while browsing fills nothing.
        If FormState = CaltaVik.Enums.FormStates.Browse OrElse IsNothing(n_unirep_res_TechId.SelectedValue) Then Exit Sub
        FillFromReservation(CInt(n_unirep_res_TechId.SelectedValue))
    End Sub

    ''' <summary>
    ''' Writes the picked reservation id into the current row before looking the reservation up, so
    ''' an inactive or missing reservation still keeps its id while every other field stays as it
    ''' was. Otherwise each mapped field is overwritten, including text the user has already typed.
    ''' </summary>
    Public Sub FillFromReservation(ByVal res_TechId As Integer)
        ParentTableCM.Current("unirep_res_TechId") = res_TechId
        Dim Res As DataTable = CaltaVik.Globals.ExecuteReader("SELECT * FROM istReservation WHERE res_SysActive = 1 AND res_TechId = " & res_TechId.ToString, Connection, Nothing, False, Nothing, -1)
        If Res.Rows.Count = 0 Then Exit Sub
        Dim R As DataRow = Res.Rows(0)
        With ParentTableCM.Current
            .Item("unirep_ReservationNumber") = R("res_Number")
            .Item("unirep_PositionNumber") = R("res_PositionNumber")
            .Item("unirep_ProgramName") = R("res_Program")
            .Item("unirep_TripFrom") = R("res_DateFrom")
            .Item("unirep_TripTo") = R("res_DateTo")
            ' A missing head count becomes 0 rather than null, so a reservation with res_Adult
            ' null and res_Child 2 gives 0 adults and 2 children.
            .Item("unirep_Headcount") = IIf(IsDBNull(R("res_Adult")), 0, R("res_Adult"))
            .Item("unirep_ChildCount") = IIf(IsDBNull(R("res_Child")), 0, R("res_Child"))
            .Item("unirep_Infantcount") = IIf(IsDBNull(R("res_Infant")), 0, R("res_Infant"))
            .Item("unirep_Name") = R("res_ClientName")
            .Item("unirep_PostCode") = R("res_ClientPostCode")
            .Item("unirep_City") = R("res_ClientCity")
            .Item("unirep_Address") = R("res_ClientAddress")
            .Item("unirep_Telephone") = R("res_ClientPhone")
            .Item("unirep_Fax") = R("res_ClientFax")
            .Item("unirep_Email") = R("res_ClientMail")
            ' The main passenger comes first, then the others by UniId; only the first row's name
            ' is used. With no active passenger, unirep_PassName keeps its previous value.
            Dim Passengers As DataTable = CaltaVik.Globals.ExecuteReader("SELECT respass_Name FROM istReservationPassenger WHERE respass_SysActive = 1 AND respass_res_TechId = " & res_TechId.ToString & " ORDER BY respass_Main DESC, respass_UniId", Connection, Nothing, False, Nothing, -1)
            If Passengers.Rows.Count > 0 Then .Item("unirep_PassName") = Passengers.Rows(0)("respass_Name")
            Dim Services As New System.Text.StringBuilder
            ' Each active service name goes on its own line, and TrimEnd drops the last line
            ' break, so the services A and B give "A", a line break, then "B". With no services
            ' the field becomes an empty string, not null.
            For Each D As DataRow In CaltaVik.Globals.ExecuteReader("SELECT resdet_Name FROM istReservationDetail WHERE resdet_SysActive = 1 AND resdet_res_TechId = " & res_TechId.ToString, Connection, Nothing, False, Nothing, -1).Rows
                Services.AppendLine(D("resdet_Name").ToString)
            Next
            .Item("unirep_Services") = Services.ToString.TrimEnd
        End With
        ' The fields show what was filled in (so that saving takes them back as they are).
        For Each b As Binding In ParentTableCM.Bindings
            ' The row was written directly rather than through the controls. Without ReadValue,
            ' the boxes would keep their old text and write it back over the filled values at the
            ' next write-back.
            b.ReadValue()
        Next
    End Sub

    ''' <summary>The document in the print view (or printed, exported), under its own title.</summary>
    Private Sub daldelorUniqueReport__Print(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.PrintEventArg) Handles MyBase._Print
        ' With no documents there is no current row to print.
        If ParentTableCM.Count = 0 Then Exit Sub
        Dim Id As String = ParentTableCM.Current("unirep_UniId").ToString
        ' A null reservation id becomes "0", so the queries below always get a number.
        Dim res_TechId As String = CInt(IIf(IsDBNull(ParentTableCM.Current("unirep_res_TechId")), 0, ParentTableCM.Current("unirep_res_TechId"))).ToString
        Dim DA As New SqlDataAdapter("", Connection)
        For Each Part As String() In New String()() { _
                New String() {"istCenter", "SELECT * FROM istCenter WHERE center_SysActive = 1"}, _
                New String() {"istReservation", "SELECT * FROM istReservation WHERE res_TechId = " & res_TechId}, _
                New String() {"istUser", "SELECT * FROM istUser WHERE user_TechId = " & CaltaVik.Globals.UserTechIdLogged.ToString}, _
                New String() {"istReservationDetail", "SELECT * FROM istReservationDetail WHERE resdet_SysActive = 1 AND resdet_res_TechId = " & res_TechId}}
            ' Clearing before Fill means rows loaded for an earlier print's reservation or user do
            ' not stay in the dataset.
            UniqueReportDS.Tables(Part(0)).Clear()
            DA.SelectCommand.CommandText = Part(1)
            DA.Fill(UniqueReportDS.Tables(Part(0)))
        Next
        Dim Title As String = Titles(CInt(_ReportType))
        ' The selection formula limits the report to the current document. The five parameter
        ' names pair by position with their values: title, version, user name, reservation number
        ' and type number. The UPDATE statement that sets unirep_Printed is handed to the view.
        Dim View As New CaltaVik.daldelorPrintView("Nemet_EgyediNyomtatvany.rpt", UniqueReportDS, "{istUniqueReport.unirep_UniId}=" & Id, _
            New String() {"Cim", "Verzio", "Ugynok", "Foglalas", "Tipus"}, _
            New String() {Title, CaltaVik.Globals.Version.ToString, CStr(CaltaVik.Globals.ExecuteScalar("SELECT user_Name FROM istUser WHERE user_TechId = " & CaltaVik.Globals.UserTechIdLogged.ToString, Connection, False) & ""), _
                          ParentTableCM.Current("unirep_ReservationNumber").ToString, CInt(_ReportType).ToString}, _
            "UPDATE istUniqueReport SET unirep_Printed = 1 WHERE unirep_UniId = " & Id, Nothing, Nothing, Nothing, "", 0, 0, 0, 0)
        View.Text = Title
        ' Print and Export act on the view and close it at once. Any other button opens the view
        ' as a window through the MDI parent's FormBirth.
        Select Case e.NavigatorBTN
            Case CaltaVik.Enums.NavigatorButtons.Print
                View.Print()
                View.Close()
            Case CaltaVik.Enums.NavigatorButtons.Export
                View.Export()
                View.Close()
            Case Else
                CObj(MdiParent).FormBirth(View, Me)
        End Select
    End Sub

End Class
