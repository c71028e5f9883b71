Imports System.Data.SqlClient

''' <summary>
''' Contact-details grid: the addresses (avail_AvailType 0), phones (1) and internet contacts (2) of
''' one record, rows of objAvail keyed by ForeignTable and ForeignId. Placed on a DataForm
''' (ParentDataForm), it follows that form: loads the contacts of the current record, is editable
''' while the record is, and saves them in the form's save transaction.
''' </summary>
Public Class AvailGrid
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' The only child control: docked to fill the control, it shows _Table through the single table
    ''' style below, with no caption.
    ''' </summary>
    Private Grid As New DataGrid
    Private Style As New DataGridTableStyle
    ''' <summary>
    ''' The one table behind the grid. LoadData clears and refills this same instance and never
    ''' replaces it, so the grid's binding stays valid. Its avail_UniId counts down from -1, so rows
    ''' added here have negative keys.
    ''' </summary>
    Private _Table As New BaseDataSet.objAvailDataTable
    Private _ParentDataForm As DataForm
    ''' <summary>
    ''' _ForeignTable and _ForeignId are the key pair that LoadData filters by and SaveData stamps
    ''' on every row. _ForeignId is overwritten from the parent form's current record on each move
    ''' and save. _ForeignTable changes only through its property.
    ''' </summary>
    Private _ForeignTable As String = ""
    Private _ForeignId As Integer = 0

    Public CityTable As String = "istCity"
    Public CountryTable As String = "istCountry"
    Public AvailGridType As Enums.AvailGridType = Enums.AvailGridType.Personal
    Public ControlsBackColor As Color = SystemColors.Window
    Public ControlsForeColor As Color = SystemColors.WindowText

    Public Sub New()
        MyBase.New()
        Grid.Dock = DockStyle.Fill
        Grid.CaptionVisible = False
        ' This must equal the table's name ("objAvail", set in objAvailDataTable) for the grid to
        ' use these column styles instead of making its own.
        Style.MappingName = "objAvail"
        ' Each pair is {column name, header}. Text columns are added before the tick columns, and
        ' the grid shows its columns in the order they are added.
        For Each Col As String() In New String()() { _
                New String() {"avail_AvailType", "Típus"}, New String() {"avail_PostCode", "Irsz."}, _
                New String() {"avail_City", "Város"}, New String() {"avail_Address", "Cím"}, _
                New String() {"avail_Country", "Ország"}, New String() {"avail_Contact", "Kapcsolattartó"}, _
                New String() {"avail_Prefix", "Előhívó"}, New String() {"avail_Number", "Szám"}, _
                New String() {"avail_Internet", "Internet"}}
            Dim c As New DataGridTextBoxColumn
            c.MappingName = Col(0)
            c.HeaderText = Col(1)
            ' A DBNull cell shows as empty instead of the grid's default null text.
            c.NullText = ""
            Style.GridColumnStyles.Add(c)
        Next
        For Each Col As String() In New String()() { _
                New String() {"avail_Home", "Lakcím"}, New String() {"avail_Post", "Postacím"}, _
                New String() {"avail_Invoice", "Számlázási"}, New String() {"avail_Work", "Munkahelyi"}, _
                New String() {"avail_Mobile", "Mobil"}, New String() {"avail_Fax", "Fax"}, _
                New String() {"avail_Mail", "E-mail"}, New String() {"avail_WebPage", "Honlap"}, _
                New String() {"avail_Spam", "Hírlevél"}}
            Dim c As New DataGridBoolColumn
            c.MappingName = Col(0)
            c.HeaderText = Col(1)
            ' The tick box switches only between ticked and unticked, with no null third state.
            ' This matches the False default that objAvailDataTable gives these columns.
            c.AllowNull = False
            c.Width = 60
            Style.GridColumnStyles.Add(c)
        Next
        Grid.TableStyles.Add(Style)
        ' Bound to the table object itself. Later loads clear and fill it in place, so this
        ' binding is set only once.
        Grid.DataSource = _Table
        Controls.Add(Grid)
    End Sub

#Region " Properties "

    ''' <summary>
    ''' Setting the key does not reload; LoadData has to be called, or the parent form has to move.
    ''' </summary>
    Public Property ForeignTable() As String
        Get
            Return _ForeignTable
        End Get
        Set(ByVal Value As String)
            _ForeignTable = Value
        End Set
    End Property

    Public Property ForeignId() As Integer
        Get
            Return _ForeignId
        End Get
        Set(ByVal Value As Integer)
            _ForeignId = Value
        End Set
    End Property

    ''' <summary>The rows shown, as objAvail rows.</summary>
    Public ReadOnly Property Table() As BaseDataSet.objAvailDataTable
        Get
            Return _Table
        End Get
    End Property

    ''' <summary>
    ''' Parent_FormStateChanged overwrites this on every state change of the parent form, so it
    ''' holds only until the next one.
    ''' </summary>
    Public Property [ReadOnly]() As Boolean
        Get
            Return Grid.ReadOnly
        End Get
        Set(ByVal Value As Boolean)
            Grid.ReadOnly = Value
        End Set
    End Property

    Public Property AlternatingBackColor() As Color
        Get
            Return Grid.AlternatingBackColor
        End Get
        Set(ByVal Value As Color)
            Grid.AlternatingBackColor = Value
        End Set
    End Property

    Public Property CaptionBackColor() As Color
        Get
            Return Grid.CaptionBackColor
        End Get
        Set(ByVal Value As Color)
            Grid.CaptionBackColor = Value
        End Set
    End Property

    Public Property GridLineColor() As Color
        Get
            Return Grid.GridLineColor
        End Get
        Set(ByVal Value As Color)
            Grid.GridLineColor = Value
        End Set
    End Property

    Public Property HeaderBackColor() As Color
        Get
            Return Grid.HeaderBackColor
        End Get
        Set(ByVal Value As Color)
            Grid.HeaderBackColor = Value
        End Set
    End Property

    Public Property HeaderForeColor() As Color
        Get
            Return Grid.HeaderForeColor
        End Get
        Set(ByVal Value As Color)
            Grid.HeaderForeColor = Value
        End Set
    End Property

    Public Property LinkColor() As Color
        Get
            Return Grid.LinkColor
        End Get
        Set(ByVal Value As Color)
            Grid.LinkColor = Value
        End Set
    End Property

    Public Property SelectionBackColor() As Color
        Get
            Return Grid.SelectionBackColor
        End Get
        Set(ByVal Value As Color)
            Grid.SelectionBackColor = Value
        End Set
    End Property

    Public Property SelectionForeColor() As Color
        Get
            Return Grid.SelectionForeColor
        End Get
        Set(ByVal Value As Color)
            Grid.SelectionForeColor = Value
        End Set
    End Property

    ''' <summary>The DataForm whose current record these contacts belong to.</summary>
    Public Property ParentDataForm() As DataForm
        Get
            Return _ParentDataForm
        End Get
        Set(ByVal Value As DataForm)
            ' Detaching from the old form before attaching to the new one keeps the grid from
            ' following two forms, or getting the same handler twice when the same form is set
            ' again.
            If Not IsNothing(_ParentDataForm) Then
                RemoveHandler _ParentDataForm._PositonChanged, AddressOf Parent_PositonChanged
                RemoveHandler _ParentDataForm._FormStateChanged, AddressOf Parent_FormStateChanged
                RemoveHandler _ParentDataForm._Saveing, AddressOf Parent_Saveing
                ' A cancel goes to the same handler as a move. The current record's contacts are
                ' read again from the database, which drops any unsaved edits in the grid.
                RemoveHandler _ParentDataForm._Canceled, AddressOf Parent_PositonChanged
            End If
            _ParentDataForm = Value
            If Not IsNothing(Value) Then
                AddHandler Value._PositonChanged, AddressOf Parent_PositonChanged
                AddHandler Value._FormStateChanged, AddressOf Parent_FormStateChanged
                AddHandler Value._Saveing, AddressOf Parent_Saveing
                AddHandler Value._Canceled, AddressOf Parent_PositonChanged
            End If
        End Set
    End Property

#End Region

#Region " Data "

    Private Function Connection() As SqlConnection
        ' With a parent form its connection is shared. Otherwise a new connection is made from
        ' Globals.ConnectionString.
        If Not IsNothing(_ParentDataForm) Then Return _ParentDataForm.Connection
        Return New SqlConnection(Globals.ConnectionString)
    End Function

    ''' <summary>Loads the contacts of ForeignTable / ForeignId.</summary>
    Public Sub LoadData()
        ' Cleared first, so a key with no rows leaves the grid empty instead of showing the
        ' previous record's contacts.
        _Table.Clear()
        ' Both keys go in as parameters. ForeignTable is sent as nvarchar(50).
        Dim Cmd As New SqlCommand("SELECT * FROM objAvail WHERE avail_ForeignTable = @ForeignTable AND avail_ForeignId = @ForeignId", Connection)
        Cmd.Parameters.Add("@ForeignTable", SqlDbType.NVarChar, 50).Value = _ForeignTable
        Cmd.Parameters.Add("@ForeignId", SqlDbType.Int).Value = _ForeignId
        Dim DA As New SqlDataAdapter(Cmd)
        ' The adapter opens a closed connection for the fill and closes it again afterwards.
        DA.Fill(_Table)
        ' All loaded rows count as Unchanged, so SaveData's GetChanges picks up only edits made
        ' after this load.
        _Table.AcceptChanges()
    End Sub

    ''' <summary>Writes the changed rows for ForeignTable / ForeignId inside Tran.</summary>
    Public Sub SaveData(ByVal Tran As SqlTransaction)
        ' First pass: every row still present gets this record's key, including rows added before
        ' the record had one and rows merged from another grid. A value is written only when it
        ' differs, so a row that already matches stays Unchanged. Deleted rows are skipped because
        ' their fields cannot be written.
        For Each r As DataRow In _Table.Rows
            If r.RowState <> DataRowState.Deleted Then
                If IsDBNull(r("avail_ForeignTable")) OrElse CStr(r("avail_ForeignTable")) <> _ForeignTable Then r("avail_ForeignTable") = _ForeignTable
                If IsDBNull(r("avail_ForeignId")) OrElse CInt(r("avail_ForeignId")) <> _ForeignId Then r("avail_ForeignId") = _ForeignId
                ' A row with no type is saved as 0, an address.
                If IsDBNull(r("avail_AvailType")) Then r("avail_AvailType") = 0
            End If
        Next
        ' GetChanges gives Nothing when no row is added, modified or deleted, and then nothing is
        ' written.
        Dim Changes As DataTable = _Table.GetChanges()
        If IsNothing(Changes) Then Exit Sub
        ' The key column is left out of every INSERT and SET list, so the local negative keys are
        ' never sent.
        Dim Columns As New ArrayList
        For Each c As DataColumn In _Table.Columns
            If c.ColumnName <> "avail_UniId" Then Columns.Add(c.ColumnName)
        Next
        For Each r As DataRow In Changes.Rows
            ' Each changed row gets its own command on the form's transaction, so these writes
            ' commit or roll back together with the parent record.
            Dim Cmd As New SqlCommand("", Tran.Connection, Tran)
            Select Case r.RowState
                Case DataRowState.Added
                    ' The lists are built with a separator only after the first item. For columns
                    ' avail_ForeignTable and avail_ForeignId this gives "avail_ForeignTable,
                    ' avail_ForeignId" and "@avail_ForeignTable, @avail_ForeignId".
                    Dim Names As String = "", Values As String = ""
                    For Each n As String In Columns
                        Names &= IIf(Names = "", "", ", ") & n
                        Values &= IIf(Values = "", "", ", ") & "@" & n
                        Cmd.Parameters.AddWithValue("@" & n, r(n))
                    Next
                    Cmd.CommandText = "INSERT INTO objAvail (" & Names & ") VALUES (" & Values & ")"
                Case DataRowState.Modified
                    Dim Sets As String = ""
                    For Each n As String In Columns
                        Sets &= IIf(Sets = "", "", ", ") & n & " = @" & n
                        Cmd.Parameters.AddWithValue("@" & n, r(n))
                    Next
                    Cmd.CommandText = "UPDATE objAvail SET " & Sets & " WHERE avail_UniId = @avail_UniId"
                    ' The WHERE key is taken from the Original version, the key the row had when
                    ' it was loaded.
                    Cmd.Parameters.AddWithValue("@avail_UniId", r("avail_UniId", DataRowVersion.Original))
                Case DataRowState.Deleted
                    Cmd.CommandText = "DELETE FROM objAvail WHERE avail_UniId = @avail_UniId"
                    ' A Deleted row has only its Original version; reading its current value would
                    ' throw.
                    Cmd.Parameters.AddWithValue("@avail_UniId", r("avail_UniId", DataRowVersion.Original))
            End Select
            ' The affected row count is not checked. An exception goes up to the form's save,
            ' which rolls the transaction back.
            Cmd.ExecuteNonQuery()
        Next
    End Sub

    ''' <summary>Marks every contact for deletion; the next save removes them.</summary>
    Public Sub DeleteData()
        ' Select() returns an array of the current rows, so deleting while looping does not
        ' disturb the loop. Added rows are removed outright, and loaded rows become Deleted for
        ' the next SaveData.
        For Each r As DataRow In _Table.Select()
            r.Delete()
        Next
    End Sub

    ''' <summary>Adds the contacts of another grid as new rows of this one.</summary>
    Public Sub MergeWith(ByVal Other As AvailGrid)
        If IsNothing(Other) Then Exit Sub
        ' Select() takes only the other grid's current rows, so rows deleted there are not copied.
        ' Each copy gets this table's next negative key. Its ForeignTable and ForeignId are
        ' replaced at the next SaveData.
        For Each r As DataRow In Other.Table.Select()
            Dim n As DataRow = _Table.NewRow()
            For Each c As DataColumn In _Table.Columns
                If c.ColumnName <> "avail_UniId" Then n(c.ColumnName) = r(c.ColumnName)
            Next
            _Table.Rows.Add(n)
        Next
    End Sub

#End Region

#Region " Queries "

    Private Function Rows(ByVal AvailType As Avail.AvailGroup, ByVal Flag As String) As DataRow()
        ' The filter is built as text. With group value n and flag avail_Mobile it is
        ' "avail_AvailType = n AND avail_Mobile = True".
        Dim Filter As String = "avail_AvailType = " & CInt(AvailType).ToString
        ' An empty flag selects the whole group.
        If Flag <> "" Then Filter &= " AND " & Flag & " = True"
        ' Highest key first, so loaded rows come before the negative-keyed rows added here, and
        ' callers that take element 0 get the highest-keyed loaded row.
        Return _Table.Select(Filter, "avail_UniId DESC")
    End Function

    Private Shared Function AddressFlag(ByVal Type As Avail.AddressType) As String
        Select Case Type
            Case Avail.AddressType.Home : Return "avail_Home"
            Case Avail.AddressType.Post : Return "avail_Post"
            Case Avail.AddressType.Invoice : Return "avail_Invoice"
            Case Avail.AddressType.Work : Return "avail_Work"
            ' This fragment's last comparison is left open for the caller to finish: GetAddress
            ' appends "= False", which selects addresses with none of the four flags.
            Case Else : Return "avail_Home = False AND avail_Post = False AND avail_Invoice = False AND avail_Work"
        End Select
    End Function

    Private Shared Function ToAddress(ByVal r As DataRow) As Avail.Address
        ' A null country becomes 0. The text fields go through Str, so a null field becomes "".
        Return New Avail.Address(Str(r("avail_PostCode")), Str(r("avail_City")), Str(r("avail_Address")), IIf(IsDBNull(r("avail_Country")), 0, r("avail_Country")), Str(r("avail_Contact")))
    End Function

    Private Shared Function Str(ByVal v As Object) As String
        ' Both DBNull and Nothing give "", so callers never get a null string.
        If IsDBNull(v) OrElse IsNothing(v) Then Return ""
        Return CStr(v)
    End Function

    ''' <summary>The address of the given kind; an empty one when there is none.</summary>
    Public Function GetAddress(ByVal Type As Avail.AddressType) As Avail.Address
        Dim Found() As DataRow
        ' The undefined kind needs its last comparison ended with "= False", which Rows cannot do
        ' because it always appends "= True".
        If Type = Avail.AddressType.Undefined Then
            Found = _Table.Select("avail_AvailType = 0 AND " & AddressFlag(Type) & " = False", "avail_UniId DESC")
        Else
            Found = Rows(Avail.AvailGroup.Address, AddressFlag(Type))
        End If
        ' Never returns Nothing: a missing address is an empty one with country 0.
        If Found.Length = 0 Then Return New Avail.Address("", "", "", 0, "")
        Return ToAddress(Found(0))
    End Function

    ''' <summary>The first address with any of the given kinds.</summary>
    Public Function GetAddress(ByVal Home As Boolean, ByVal Post As Boolean, ByVal Invoice As Boolean, ByVal Work As Boolean) As Avail.Address
        ' The kinds are tried in this fixed order, and the first asked-for kind that has a row
        ' wins. Asking for Post and Work when both exist gives Post.
        For Each t As Avail.AddressType In New Avail.AddressType() {Avail.AddressType.Home, Avail.AddressType.Post, Avail.AddressType.Invoice, Avail.AddressType.Work}
            If (t = Avail.AddressType.Home And Home) Or (t = Avail.AddressType.Post And Post) Or (t = Avail.AddressType.Invoice And Invoice) Or (t = Avail.AddressType.Work And Work) Then
                ' The rows are selected twice, here to test and again in GetAddress, which returns
                ' the first of them.
                If Rows(Avail.AvailGroup.Address, AddressFlag(t)).Length > 0 Then Return GetAddress(t)
            End If
        Next
        Return New Avail.Address("", "", "", 0, "")
    End Function

    ''' <summary>Every address of the given kind, or Nothing when there is none.</summary>
    Public Function GetAllAddress(ByVal Type As Avail.AddressType) As Avail.Address()
        Dim Found() As DataRow = Rows(Avail.AvailGroup.Address, AddressFlag(Type))
        ' Unlike GetAddress, no match gives Nothing rather than an empty address, so callers must
        ' check for it.
        If Found.Length = 0 Then Return Nothing
        ' The result keeps Rows' order, highest key first.
        Dim Result(Found.Length - 1) As Avail.Address
        For i As Integer = 0 To Found.Length - 1
            Result(i) = ToAddress(Found(i))
        Next
        Return Result
    End Function

    ''' <summary>The phone number of the given kind; an empty one when there is none.</summary>
    Public Function GetPhone(ByVal Type As Avail.PhoneType) As Avail.Phone
        Dim Flag As String
        Select Case Type
            Case Avail.PhoneType.Mobile : Flag = "avail_Mobile"
            ' Phones reuse the avail_Home and avail_Work flags of addresses; the group filter in
            ' Rows keeps the two apart.
            Case Avail.PhoneType.Home : Flag = "avail_Home"
            Case Avail.PhoneType.Work : Flag = "avail_Work"
            ' Every phone type other than Mobile, Home and Work reads the fax flag.
            Case Else : Flag = "avail_Fax"
        End Select
        Dim Found() As DataRow = Rows(Avail.AvailGroup.Phone, Flag)
        If Found.Length = 0 Then Return New Avail.Phone("", "")
        Return New Avail.Phone(Str(Found(0)("avail_Prefix")), Str(Found(0)("avail_Number")))
    End Function

    ''' <summary>The e-mail or web address; an empty one when there is none.</summary>
    Public Function GetInternet(ByVal Type As Avail.InternetType) As Avail.Internet
        ' Every type other than Mail reads the web page flag.
        Dim Found() As DataRow = Rows(Avail.AvailGroup.Internet, IIf(Type = Avail.InternetType.Mail, "avail_Mail", "avail_WebPage"))
        If Found.Length = 0 Then Return New Avail.Internet("")
        Return New Avail.Internet(Str(Found(0)("avail_Internet")))
    End Function

#End Region

#Region " Following the parent form "

    ''' <summary>The record's own key: its TechId where the table has one, else its UniId.</summary>
    Private Function ParentKey() As Object
        Dim f As DataForm = _ParentDataForm
        ' No current row (none loaded, or position -1) gives Nothing, which the handlers treat as
        ' no record.
        If IsNothing(f.ParentTableCM) OrElse f.ParentTableCM.Count = 0 OrElse f.ParentTableCM.Position < 0 Then Return Nothing
        Dim Row As DataRow = CType(f.ParentTableCM.Current, DataRowView).Row
        Dim Key As String = ""
        ' The key is the single primary key column, or failing that the first column ending in
        ' _UniId.
        If Row.Table.PrimaryKey.Length = 1 Then Key = Row.Table.PrimaryKey(0).ColumnName
        If Key = "" Then
            For Each c As DataColumn In Row.Table.Columns
                If c.ColumnName.EndsWith("_UniId") Then Key = c.ColumnName : Exit For
            Next
        End If
        If Key = "" Then Return Nothing
        ' A matching _TechId column replaces the key. With key person_UniId and a person_TechId
        ' column present, the value of person_TechId is returned.
        If Row.Table.Columns.Contains(Key.Replace("_UniId", "_TechId")) Then Key = Key.Replace("_UniId", "_TechId")
        Return Row(Key)
    End Function

    Private Sub Parent_PositonChanged()
        Dim Key As Object = ParentKey()
        ' A missing, null or non-positive key (no record, or one not yet saved) empties the grid
        ' without a query.
        If IsNothing(Key) OrElse IsDBNull(Key) OrElse CInt(Key) <= 0 Then
            _Table.Clear()
            Exit Sub
        End If
        ' Only the id follows the form; the table name stays as it was set.
        _ForeignId = CInt(Key)
        LoadData()
    End Sub

    Private Sub Parent_FormStateChanged(ByVal Sender As Object, ByVal e As EventArgs.FormStateChangedEventArg)
        ' The grid is editable only while the record is being added or modified. Every other state
        ' makes it read-only.
        Grid.ReadOnly = Not (e.FormState = Enums.FormStates.AddNew Or e.FormState = Enums.FormStates.Modify)
        ' A new record starts with no contacts. Clear drops the rows outright rather than marking
        ' them Deleted, so the previous record's contacts are neither saved under the new key nor
        ' deleted from the database.
        If e.FormState = Enums.FormStates.AddNew Then _Table.Clear()
    End Sub

    ''' <summary>
    ''' Raised by DataForm's DoSave after the parent row and its AutoSave children have been
    ''' written, inside the same transaction. The key is read from the current row after that write.
    ''' </summary>
    Private Sub Parent_Saveing(ByVal Sender As Object, ByVal e As EventArgs.SaveEventArg)
        Dim Key As Object = ParentKey()
        ' Unlike a move, a key of 0 or below is not refused here; only a missing or null key skips
        ' the save.
        If IsNothing(Key) OrElse IsDBNull(Key) Then Exit Sub
        _ForeignId = CInt(Key)
        SaveData(e.Transaction)
        ' The rows count as Unchanged afterwards, so the next save does not write them again.
        _Table.AcceptChanges()
    End Sub

#End Region

End Class
