Imports System.ComponentModel
Imports System.Data.SqlClient

''' <summary>
''' Base of every data screen. It creates the connection and the designer components before the
''' subclass's InitializeComponent runs, loads the parent table and the child tables on Load, and
''' turns each toolbar command of MainForm (NavigatorEvents) into moves, search, add, modify,
''' delete, save, cancel, print, paste and close. Subclasses hook in only through the events below.
''' </summary>
Public Class DataForm
    Inherits System.Windows.Forms.Form

    Public Delegate Sub InsertEventHandler(ByVal Sender As Object, ByVal e As EventArgs.InsertEventArg)

#Region " Events "

    Public Event _InitializeDataForm()
    Public Event _FormStateChanged(ByVal Sender As Object, ByVal e As EventArgs.FormStateChangedEventArg)
    Public Event _AddNew()
    Public Event _BeforeModify(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
    Public Event _Modify()
    Public Event _BeforeSaveing(ByVal Sender As Object, ByVal e As EventArgs.SaveEventArg)
    Public Event _Save(ByVal Sender As Object, ByVal e As EventArgs.SaveEventArg)
    Public Event _Saveing(ByVal Sender As Object, ByVal e As EventArgs.SaveEventArg)
    Public Event _Saved(ByVal Sender As Object, ByVal e As EventArgs.SaveEventArg)
    Public Event _SaveSqlEx(ByVal sender As Object, ByVal e As SqlException)
    Public Event _Cancel()
    Public Event _Canceled()
    Public Event _Delete(ByVal Sender As Object, ByVal e As EventArgs.DeleteEventArg)
    Public Event _Deleting(ByVal Sender As Object, ByVal e As EventArgs.DeleteEventArg)
    Public Event _Deleted(ByVal Sender As Object, ByVal e As EventArgs.DeleteEventArg)
    Public Event _Step()
    Public Event _PositonChanged()
    Public Event _BeforeSearch()
    Public Event _SearchCanceled()
    Public Event _Print(ByVal Sender As Object, ByVal e As EventArgs.PrintEventArg)
    Public Event _Copy(ByVal Sender As Object, ByVal e As EventArgs.InsertEventArg)
    Public Event _PasteCheck(ByVal Sender As Object, ByVal e As EventArgs.InsertEventArg)
    Public Event _Paste(ByVal Sender As Object, ByVal e As EventArgs.InsertEventArg)
    Public Event _Refresh(ByVal Sender As Object, ByVal e As EventArgs.InsertEventArg)
    Public Event _ZoomFactorChange(ByVal Sender As Object, ByVal e As EventArgs.ZoomEventArg)

#End Region

#Region " Components "

    Private DataFormComponents As New System.ComponentModel.Container
    Public Connection As SqlConnection
    Public ParentView As DataView
    Public SearchResult As DataTable
    Public ImageList As ImageList
    Public ErrorProvider As DataFormErrorProvider

#End Region

#Region " Variables "

    Public ParentTableCM As CurrencyManager
    Public ParentTableFilter As String = ""
    Public ParentTableSort As String = ""
    Public ColumnName() As String = New String() {}
    Public ColumnCaption() As String = New String() {}
    Public ColumnLength() As Short = New Short() {}
    Public ColumnPrefix As String = ""
    Public SearchResultFrm As SearchResultForm
    Public CallForm As InsertEventHandler
    Public AvailGrid As AvailGrid
    ''' <summary>When set, every save and delete writes LogFields of the row to istEventLog.</summary>
    Public Log As Boolean = False
    Public LogFields As String = ""
    Public TableStartPosition As Enums.StartPositions = Enums.StartPositions.First
    Public TranIsolationLevel As IsolationLevel = IsolationLevel.ReadCommitted
    ''' <summary>False refuses the toolbar's Close; the form's own code can still close it.</summary>
    Public AllowClose As Boolean = True
    Public NoConfirmOnClose As Boolean = False

    'Button permissions of this form (SetNaviButtons), read by MainForm
    Public _Steping As Boolean = True
    Public _AddingNew As Boolean = True
    Public _Modifying As Boolean = True
    Public _Deleteing As Boolean = True
    Public _Searching As Boolean = True
    Public _PrintingPNL As Boolean = True
    Public _Closing As Boolean = True

    Private _ID As Integer = 0
    Private _FormState As Enums.FormStates = Enums.FormStates.Browse
    Private _FormType As Enums.FormTypes = Enums.FormTypes.DataFrom
    Private ParentDA As SqlDataAdapter
    Private Children As New ArrayList
    Private PageStep As Integer = 1
    Private Loaded As Boolean = False
    Private QuietPosition As Boolean = False
    Private SearchRowAdded As Boolean = False
    Private SearchPosition As Integer = 0
    ''' <summary>The record shown when a new one was asked for, shown again when the new one is cancelled.</summary>
    Private ShownBeforeNew As DataRow
    Private SearchColors As New Hashtable
    ''' <summary>The parent adapter's select parameters as they were at its last fill.</summary>
    Private FilledWith As String = ""

    ''' <summary>One child table given by AddChildDataSource.</summary>
    Private Class ChildSource
        Public Table As DataTable
        Public DA As SqlDataAdapter
        Public ParentKey As String
        Public ChildKey As String
        Public AutoSave As Boolean
    End Class

#End Region

#Region " Constructors "

    Public Sub New()
        MyBase.New()
        Connection = New SqlConnection(Globals.ConnectionString)
        ParentView = New DataView
        SearchResult = New DataTable("Matches")
        ImageList = New ImageList(DataFormComponents)
        ErrorProvider = New DataFormErrorProvider
        ErrorProvider.ContainerControl = Me
        KeyPreview = True
    End Sub

    ''' <summary>ID 0 means no given record.</summary>
    Public Sub New(ByVal ID As Integer, ByVal FormType As Enums.FormTypes)
        Me.New()
        _ID = ID
        _FormType = FormType
    End Sub

    Public Sub New(ByVal CallForm As Object, ByVal FormType As Enums.FormTypes)
        Me.New()
        _FormType = FormType
        If TypeOf CallForm Is DataForm Then Me.CallForm = New InsertEventHandler(AddressOf CType(CallForm, DataForm).Pasted)
    End Sub

#End Region

#Region " Properties "

    ''' <summary>
    ''' The key of the record. Once the form is loaded, setting it moves to that record, reloading the
    ''' parent table when the record is not among the loaded rows.
    ''' </summary>
    Public Property ID() As Integer
        Get
            Return _ID
        End Get
        Set(ByVal Value As Integer)
            _ID = Value
            If Loaded AndAlso Not IsNothing(ParentTableCM) Then
                Dim i As Integer = FindRow(Value)
                If i < 0 AndAlso Not IsNothing(ParentDA) Then
                    Reload_ParentTable()
                    i = FindRow(Value)
                End If
                If i >= 0 Then MoveTo(i)
            End If
        End Set
    End Property

    Public Property FormState() As Enums.FormStates
        Get
            Return _FormState
        End Get
        Set(ByVal Value As Enums.FormStates)
            _FormState = Value
            Select Case Value
                Case Enums.FormStates.AddNew, Enums.FormStates.Modify
                    ' A field tagged SEARCH alone (a name, a code) is one of the record's fields too.
                    SaveSearchColors(Me)
                    Globals.OpenCloseInput(Me, True, "SEARCH")
                    Globals.OpenCloseInput(Me, True, "INPUT")
                Case Enums.FormStates.Search
                    SaveSearchColors(Me)
                    Globals.OpenCloseInput(Me, True, "SEARCH")
                Case Enums.FormStates.Browse, Enums.FormStates.NoData
                    SaveSearchColors(Me)
                    Globals.OpenCloseInput(Me, False, "SEARCH")
                    Globals.OpenCloseInput(Me, False, "INPUT")
            End Select
            If Value <> Enums.FormStates.Search Then RestoreSearchColors()
            RaiseEvent _FormStateChanged(Me, New EventArgs.FormStateChangedEventArg(Value))
            TellNavigator()
        End Set
    End Property

    Public Property FormType() As Enums.FormTypes
        Get
            Return _FormType
        End Get
        Set(ByVal Value As Enums.FormTypes)
            _FormType = Value
        End Set
    End Property

    ''' <summary>Object, so that the main window's own members can be reached late-bound.</summary>
    Public Shadows Property MdiParent() As Object
        Get
            Return MyBase.MdiParent
        End Get
        Set(ByVal Value As Object)
            MyBase.MdiParent = Value
        End Set
    End Property

#End Region

#Region " Methods called by the subclasses "

    Public Sub SetNaviButtons(ByVal Steping As Boolean, ByVal AddingNew As Boolean, ByVal Modifying As Boolean, ByVal Deleting As Boolean, ByVal Searching As Boolean, ByVal Printing As Boolean, ByVal Closing As Boolean)
        _Steping = Steping
        _AddingNew = AddingNew
        _Modifying = Modifying
        _Deleteing = Deleting
        _Searching = Searching
        _PrintingPNL = Printing
        _Closing = Closing
        If Loaded Then TellNavigator()
    End Sub

    ''' <summary>
    ''' Form whose delete is named otherwise (e.g. a storno); the form can always be closed.
    ''' </summary>
    Public Sub SetNaviButtons(ByVal Steping As Boolean, ByVal AddingNew As Boolean, ByVal Modifying As Boolean, ByVal Deleting As Boolean, ByVal Searching As Boolean, ByVal Printing As Boolean, ByVal DeleteText As String)
        SetNaviButtons(Steping, AddingNew, Modifying, Deleting, Searching, Printing, True)
    End Sub

    ''' <summary>
    ''' Loads the parent table through DA (its select parameters must be set before), sorted by Sort
    ''' and filtered by Filter, and makes ParentTableCM.
    ''' </summary>
    Public Sub SetParentDataSource(ByVal DA As SqlDataAdapter, ByVal Sort As String, Optional ByVal Filter As String = "")
        ParentDA = DA
        ParentTableSort = Sort
        ParentTableFilter = Filter
        If IsNothing(ParentView.Table) Then ParentView.Table = New DataTable
        FillTable(DA, ParentView.Table)
        FilledWith = SelectParameters()
        ParentView.Sort = Sort
        ' A filter written in T-SQL (YEAR(...)) is the select's own condition, which its rows already meet.
        Try
            ParentView.RowFilter = Filter
        Catch ex As Exception When TypeOf ex Is EvaluateException OrElse TypeOf ex Is SyntaxErrorException
            ParentTableFilter = ""
        End Try
        MakeParentTableCM()
    End Sub

    ''' <summary>
    ''' Fills a lookup table. A placeholder row with EmptyText in column EmptyColumn (0 in the other
    ''' number columns) goes first; EmptyColumn -1 means no placeholder. A table that has its columns
    ''' already takes the placeholder before the rows, so that a list bound to it stays on the
    ''' placeholder and its change handlers see no choice while the screen is set up.
    ''' </summary>
    Public Sub AddAssistantView(ByVal SQL As String, ByVal Table As DataTable, ByVal EmptyText As String, ByVal EmptyColumn As Integer)
        Dim Typed As Boolean = EmptyColumn < Table.Columns.Count
        Dim Grids As ArrayList = Unbind(Me, Table)
        Try
            If Typed Then Table.Clear() Else FillAssistant(SQL, Table)
            If EmptyColumn >= 0 AndAlso EmptyColumn < Table.Columns.Count Then AddPlaceholder(Table, EmptyText, EmptyColumn)
            If Typed Then FillAssistant(SQL, Table, False)
        Finally
            Rebind(Grids)
        End Try
        FirstRowCurrent(Table)
    End Sub

    Private Sub AddPlaceholder(ByVal Table As DataTable, ByVal EmptyText As String, ByVal EmptyColumn As Integer)
        Dim Row As DataRow = Table.NewRow()
        For Each Col As DataColumn In Table.Columns
            If IsNumberType(Col.DataType) Then
                Row(Col) = 0
            ElseIf Col.DataType Is GetType(String) Then
                Row(Col) = ""
            ElseIf Col.DataType Is GetType(Boolean) Then
                Row(Col) = False
            End If
        Next
        Row(EmptyColumn) = EmptyText
        InsertFirst(Table, Row)
    End Sub

    ''' <summary>Fills a lookup table; the placeholder row, if any, is given in full.</summary>
    Public Sub AddAssistantView(ByVal SQL As String, ByVal Table As DataTable, ByVal ParamArray EmptyRow() As Object)
        FillAssistant(SQL, Table)
        If IsNothing(EmptyRow) OrElse EmptyRow.Length = 0 Then Exit Sub
        ' The whole row may also come as one Object array.
        If EmptyRow.Length = 1 AndAlso TypeOf EmptyRow(0) Is Object() Then EmptyRow = CType(EmptyRow(0), Object())
        Dim Row As DataRow = Table.NewRow()
        For i As Integer = 0 To Math.Min(EmptyRow.Length, Table.Columns.Count) - 1
            Row(i) = IIf(IsNothing(EmptyRow(i)), DBNull.Value, EmptyRow(i))
        Next
        InsertFirst(Table, Row)
    End Sub

    ''' <summary>
    ''' Detail rows of the current parent record: DA is filled with ChildKey = the parent's ParentKey
    ''' at every position. AutoSave children are saved with the parent, in its transaction.
    ''' </summary>
    Public Sub AddChildDataSource(ByVal Child As DataTable, ByVal DA As SqlDataAdapter, ByVal ParentKey As String, ByVal ChildKey As String, ByVal AutoSave As Boolean)
        Dim c As New ChildSource
        c.Table = Child
        c.DA = DA
        c.ParentKey = ParentKey
        c.ChildKey = ChildKey
        c.AutoSave = AutoSave
        Children.Add(c)
        If Not IsNothing(ParentTableCM) Then LoadChild(c)
    End Sub

    ''' <summary>
    ''' Columns of the search result list. The first field is the key (xxx_UniId); its prefix xxx
    ''' names the key column of the results.
    ''' </summary>
    Public Sub InitSearch(ByVal Captions() As String, ByVal Fields() As String, ByVal Widths() As Short)
        ColumnCaption = Captions
        ColumnName = Fields
        ColumnLength = Widths
        If Fields.Length > 0 Then ColumnPrefix = Fields(0).Replace("_UniId", "")
    End Sub

    ''' <summary>Refills the parent table and stays on the same record where it still exists.</summary>
    Public Sub Reload_ParentTable()
        If IsNothing(ParentDA) Then Exit Sub
        Dim Key As Object = CurrentKey()
        QuietPosition = True
        Try
            ParentView.Table.Clear()
            FillTable(ParentDA, ParentView.Table)
            FilledWith = SelectParameters()
            ParentView.RowFilter = ParentTableFilter
            If IsNothing(ParentTableCM) Then MakeParentTableCM()
            ParentTableCM.Refresh()
            Dim i As Integer = -1
            If Not IsNothing(Key) Then i = FindRow(Key)
            If i >= 0 Then ParentTableCM.Position = i
        Finally
            QuietPosition = False
        End Try
        PositionChanged()
        If _FormState = Enums.FormStates.Browse Or _FormState = Enums.FormStates.NoData Then FormState = BrowseOrNoData()
    End Sub

    ''' <summary>Up and Down (and PageUp/PageDown) step n records.</summary>
    Public Sub SetPageing(ByVal n As Integer)
        If n > 0 Then PageStep = n
    End Sub

    Public Sub _Move(ByVal Button As Enums.NavigatorButtons)
        If IsNothing(ParentTableCM) OrElse ParentTableCM.Count = 0 Then Exit Sub
        Dim NewPosition As Integer = ParentTableCM.Position
        Select Case Button
            Case Enums.NavigatorButtons.TopBTN
                NewPosition = 0
            Case Enums.NavigatorButtons.UpBTN
                NewPosition = Math.Max(0, NewPosition - PageStep)
            Case Enums.NavigatorButtons.DownBTN
                NewPosition = Math.Min(ParentTableCM.Count - 1, NewPosition + PageStep)
            Case Enums.NavigatorButtons.BottomBTN
                NewPosition = ParentTableCM.Count - 1
        End Select
        MoveTo(NewPosition)
        ' The record moved to is the screen's record (ID), as its _Step handlers read it.
        If IsNumeric(CurrentKey()) Then _ID = CInt(CurrentKey())
        RaiseEvent _Step()
    End Sub

    Public Sub SetZoomFactor(ByVal ZoomFactor As Enums.ZoomFactors)
        RaiseEvent _ZoomFactorChange(Me, New EventArgs.ZoomEventArg(ZoomFactor))
    End Sub

    ''' <summary>A form opened from this one hands its record back here.</summary>
    Public Sub Pasted(ByVal Sender As Object, ByVal e As EventArgs.InsertEventArg)
        RaiseEvent _PasteCheck(Sender, e)
        If e.Cancel Then Exit Sub
        RaiseEvent _Paste(Sender, e)
    End Sub

#End Region

#Region " Navigator "

    ''' <summary>The one entry point of every toolbar command.</summary>
    Public Sub NavigatorEvents(ByVal e As EventArgs.NavigatorEventTypeEventArg)
        Select Case e.NavigatorEventType
            Case Enums.NavigatorEventTypes.Move
                _Move(e.NavigatorButton)
            Case Enums.NavigatorEventTypes.Edit
                Select Case e.NavigatorButton
                    Case Enums.NavigatorButtons.AddNewBTN
                        DoAddNew()
                    Case Enums.NavigatorButtons.ModifyBTN
                        DoModify()
                    Case Enums.NavigatorButtons.DeleteBTN
                        DoDelete()
                    Case Enums.NavigatorButtons.SaveBTN
                        DoSave()
                    Case Enums.NavigatorButtons.CancelSaveBTN
                        DoCancel()
                End Select
            Case Enums.NavigatorEventTypes.Search
                Select Case e.NavigatorButton
                    Case Enums.NavigatorButtons.SearchBTN
                        DoSearch()
                    Case Enums.NavigatorButtons.SeekBTN
                        DoSeek()
                    Case Enums.NavigatorButtons.CancelSearchBTN
                        DoCancelSearch()
                End Select
            Case Enums.NavigatorEventTypes.Print
                RaiseEvent _Print(Me, New EventArgs.PrintEventArg(False, e.NavigatorButton))
            Case Enums.NavigatorEventTypes.Close
                If e.NavigatorButton = Enums.NavigatorButtons.InsertBTN Then
                    DoPaste()
                ElseIf AllowClose Then
                    Close()
                End If
        End Select
    End Sub

    Private Sub DoAddNew()
        ' A screen that starts on a new record (StartPositions.NewRecord) stays on it when asked for one.
        If IsNothing(ParentTableCM) OrElse _FormState = Enums.FormStates.AddNew Then Exit Sub
        ' A list shows the new record's choice once _AddNew has given it: the empty new row would take its choice
        ' away while the screen's handlers still stand on the record left (a list it leaves is then shown the new row).
        Dim Lists As New Hashtable
        For Each b As Binding In ParentTableCM.Bindings
            If TypeOf b.Control Is ListControl AndAlso b.PropertyName = "SelectedValue" AndAlso b.ControlUpdateMode = ControlUpdateMode.OnPropertyChanged Then
                Lists(b) = CType(b.Control, ListControl).SelectedValue
                b.ControlUpdateMode = ControlUpdateMode.Never
            End If
        Next
        ShownBeforeNew = If(ParentTableCM.Count > 0 AndAlso ParentTableCM.Position >= 0, CType(ParentTableCM.Current, DataRowView).Row, Nothing)
        ' A screen whose list takes new records only in the adding state (it opens it there) is put in that state first.
        If Not ParentView.AllowNew Then FormState = Enums.FormStates.AddNew
        QuietPosition = True
        Try
            NewRow()
        Finally
            QuietPosition = False
            For Each b As Binding In Lists.Keys
                b.ControlUpdateMode = ControlUpdateMode.OnPropertyChanged
            Next
        End Try
        ClearChildren()
        Dim Added As DataRow = CType(ParentTableCM.Current, DataRowView).Row
        EditedRow = Added
        ' The screen fills the new record in the adding state; then it counts as the record moved to.
        FormState = Enums.FormStates.AddNew
        RaiseEvent _AddNew()
        ' A handler that ends the new row's edit lets the sort move it, and Mono's position stays behind:
        ' the row is found again and stays in edit, as a modified one, until it is saved.
        If Added.RowState = DataRowState.Added Then
            Reposition(Added)
            Added.BeginEdit()
        End If
        For Each b As Binding In Lists.Keys
            If Equals(CType(b.Control, ListControl).SelectedValue, Lists(b)) Then b.ReadValue()
        Next
        RaiseEvent _PositonChanged()
    End Sub

    Private Sub DoModify()
        If IsNothing(ParentTableCM) OrElse ParentTableCM.Count = 0 Then Exit Sub
        Dim e As New CancelEventArgs(False)
        RaiseEvent _BeforeModify(Me, e)
        If e.Cancel Then Exit Sub
        ' A row that fields show stays in edit, so that the list's sort moves it only when the whole edit is saved.
        EditedRow = CType(ParentTableCM.Current, DataRowView).Row
        If ParentTableCM.Bindings.Count > 0 Then EditedRow.BeginEdit()
        FormState = Enums.FormStates.Modify
        RaiseEvent _Modify()
    End Sub

    ''' <summary>
    ''' Validates and writes the parent row and the AutoSave children in one transaction; _Saveing
    ''' joins it. A SqlException rolls everything back; the record stays in edit and the toolbar shows SaveFailed.
    ''' </summary>
    Private Sub DoSave()
        Dim e As New EventArgs.SaveEventArg(False, Nothing)
        RaiseEvent _BeforeSaveing(Me, e)
        If e.Cancel Then Exit Sub
        Dim Row As DataRowView = Nothing
        ' A screen may have no data source: its save is its handlers' own.
        If Not IsNothing(ParentTableCM) AndAlso ParentTableCM.Count > 0 AndAlso ParentTableCM.Position >= 0 Then Row = CType(ParentTableCM.Current, DataRowView)
        Try
            ' The record takes what the fields show but stays out of the table until _Save has checked it.
            If Not IsNothing(ParentTableCM) Then EndEdit(ParentTableCM, True)
            ' Mono: what is typed into a grid's cell stays in its edit box until the cell is left, when the grid takes it into
            ' the line; the grid that has the focus (one that takes typing) leaves its cell for the next one of its line, and comes back
            ' (not on its new-row line, which nothing was typed into: the move would add it).
            Dim Focused As Control = ActiveControl
            Do While Not IsNothing(Focused) AndAlso Not TypeOf Focused Is DataGrid
                Focused = Focused.Parent
            Loop
            Dim Grid As DataGrid = CType(Focused, DataGrid)
            If Not IsNothing(Grid) AndAlso Not Grid.ReadOnly AndAlso Grid.CurrentRowIndex >= 0 AndAlso Grid.CurrentRowIndex < BindingContext(Grid.DataSource, Grid.DataMember).Count Then
                Dim Cell As DataGridCell = Grid.CurrentCell
                Grid.CurrentCell = New DataGridCell(Cell.RowNumber, If(Cell.ColumnNumber = 0, 1, Cell.ColumnNumber - 1))
                Grid.CurrentCell = Cell
            End If
            For Each c As ChildSource In Children
                EndEdit(CType(BindingContext(c.Table), CurrencyManager))
                ' A grid's line still in edit (in a view of the table) is ended too, as is a line that fields show, with the text of
                ' the field that has the focus (Mono takes it only as the field is left); .NET's grid drops a new line that nothing
                ' was typed into, where Mono's keeps it once the cursor has moved on from it: such lines are not saved.
                For Each cm As CurrencyManager In ViewManagers(c.Table)
                    For Each b As Binding In cm.Bindings
                        If b.Control.ContainsFocus AndAlso cm.Count > 0 Then b.WriteValue()
                    Next
                    If cm.Position >= 0 AndAlso cm.Position < cm.Count AndAlso CType(cm.Current, DataRowView).IsNew AndAlso Untouched(CType(cm.Current, DataRowView).Row) Then cm.CancelCurrentEdit() Else cm.EndCurrentEdit()
                Next
                For Each r As DataRow In c.Table.Select("", "", DataViewRowState.Added)
                    If Untouched(r) Then r.Delete()
                Next
            Next
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, Text)
            Exit Sub
        End Try

        Dim WasOpen As Boolean = (Connection.State = ConnectionState.Open)
        Dim Tran As SqlTransaction = Nothing
        Try
            If Not WasOpen Then Connection.Open()
            Tran = Connection.BeginTransaction(TranIsolationLevel)
            e.Transaction = Tran
            RaiseEvent _Save(Me, e)
            If e.Cancel Then
                Tran.Rollback()
                If Not WasOpen Then Connection.Close()
                Exit Sub
            End If
            If Not IsNothing(ParentTableCM) Then ParentTableCM.EndCurrentEdit()
            ' The record stays current wherever the sort has put it.
            If Not IsNothing(Row) Then Reposition(Row.Row)
            Dim OldKey As Object = Nothing
            If Not IsNothing(Row) Then OldKey = Row.Row.Item(KeyColumn)
            UpdateTable(ParentDA, ParentView.Table, Tran)
            ' Its new key moves the record in the sort while Mono's position stays: it is made current again.
            If Not IsNothing(Row) Then Reposition(Row.Row)
            ' Every detail table takes the new key; the screen saves those it doesn't leave to the form.
            For Each c As ChildSource In Children
                If Not IsNothing(Row) Then SetChildKeys(c, Row, OldKey)
                If c.AutoSave Then UpdateTable(c.DA, c.Table, Tran)
            Next
            RaiseEvent _Saveing(Me, e)
            If e.Cancel Then
                Tran.Rollback()
                If Not WasOpen Then Connection.Close()
                Exit Sub
            End If
            If Log AndAlso Not IsNothing(Row) Then
                Globals.WriteToLog(IIf(_FormState = Enums.FormStates.AddNew, 1, 2), Name, LogText(Row), "", "", "", New SqlCommand("", Connection, Tran))
            End If
            Tran.Commit()
        Catch ex As SqlException
            Try
                Tran.Rollback()
            Catch
            End Try
            If Not WasOpen Then Connection.Close()
            ' The record stays in edit; the toolbar also offers Close.
            TellNavigator(Enums.FormStates.SaveFailed)
            ' A screen that handles the error shows it itself.
            If IsNothing(_SaveSqlExEvent) Then Globals.Log(ex, ex.Message, Name)
            RaiseEvent _SaveSqlEx(Me, ex)
            Exit Sub
        Catch ex As Exception
            Try
                If Not IsNothing(Tran) AndAlso Not IsNothing(Tran.Connection) Then Tran.Rollback()
            Catch
            End Try
            If Not WasOpen Then Connection.Close()
            TellNavigator(Enums.FormStates.SaveFailed)
            Globals.Log(ex, ex.Message, Name)
            Exit Sub
        End Try
        If Not WasOpen Then Connection.Close()

        e.Transaction = Nothing
        RaiseEvent _Saved(Me, e)
        If IsNothing(ParentView.Table) Then
        ElseIf e.Cancel Then
            ParentView.Table.RejectChanges()
        Else
            ParentView.Table.AcceptChanges()
            For Each c As ChildSource In Children
                If c.AutoSave Then c.Table.AcceptChanges()
            Next
            If Not IsNothing(Row) AndAlso Not IsNothing(Row.Row.Table.Columns(KeyColumn)) AndAlso Row.Row.RowState <> DataRowState.Detached Then
                If IsNumeric(Row.Row.Item(KeyColumn)) Then _ID = CInt(Row.Row.Item(KeyColumn))
                Reposition(Row.Row)
            End If
        End If
        FormState = BrowseOrNoData()
        PositionChanged()
    End Sub

    Private Sub DoCancel()
        RaiseEvent _Cancel()
        Dim Row As DataRow = Nothing
        If ParentTableCM.Count > 0 AndAlso ParentTableCM.Position >= 0 Then Row = CType(ParentTableCM.Current, DataRowView).Row
        ParentTableCM.CancelCurrentEdit()
        ParentView.Table.RejectChanges()
        If Not IsNothing(Row) AndAlso Row.RowState = DataRowState.Detached Then Row = ShownBeforeNew
        If Not IsNothing(Row) AndAlso Row.RowState <> DataRowState.Detached Then Reposition(Row)
        For Each c As ChildSource In Children
            BindingContext(c.Table).CancelCurrentEdit()
            c.Table.RejectChanges()
        Next
        ParentTableCM.Refresh()
        FormState = BrowseOrNoData()
        PositionChanged()
        RaiseEvent _Canceled()
    End Sub

    ''' <summary>
    ''' Asks with the handler's text (a handler that gives none and has shown a box, waiting for the user, has
    ''' asked itself), then deletes the row, or writes it back as it stands for a logical delete
    ''' (OperationTypes.Update), in a transaction.
    ''' </summary>
    Private Sub DoDelete()
        If IsNothing(ParentTableCM) OrElse ParentTableCM.Count = 0 Then Exit Sub
        Const Question As String = "Biztosan törli a kiválasztott rekordot?"
        Dim e As New EventArgs.DeleteEventArg(False, Question)
        ' A box waits for the user in a modal loop: Mono's loop reports Idle, .NET's message box EnterThreadModal.
        Dim Asked As Boolean = False
        Dim Waited As EventHandler = Sub(s As Object, ev As System.EventArgs) Asked = True
        AddHandler Application.Idle, Waited
        AddHandler Application.EnterThreadModal, Waited
        Try
            RaiseEvent _Delete(Me, e)
        Finally
            RemoveHandler Application.Idle, Waited
            RemoveHandler Application.EnterThreadModal, Waited
        End Try
        If e.Cancel Then Exit Sub
        If (Not Asked OrElse e.ConfirmMessage <> Question) AndAlso MsgBox(e.ConfirmMessage, MsgBoxStyle.Question Or MsgBoxStyle.YesNo Or MsgBoxStyle.DefaultButton2, Text) <> MsgBoxResult.Yes Then
            ParentTableCM.CancelCurrentEdit()
            ParentView.Table.RejectChanges()
            ParentTableCM.Refresh()
            Exit Sub
        End If
        RaiseEvent _Deleting(Me, e)
        If e.Cancel Then
            ParentTableCM.CancelCurrentEdit()
            ParentView.Table.RejectChanges()
            ParentTableCM.Refresh()
            Exit Sub
        End If
        Dim Row As DataRowView = CType(ParentTableCM.Current, DataRowView)
        Dim LogLine As String = LogText(Row)
        Dim Position As Integer = ParentTableCM.Position
        QuietPosition = True
        Dim WasOpen As Boolean = (Connection.State = ConnectionState.Open)
        Dim Tran As SqlTransaction = Nothing
        Try
            If e.Operation = Enums.OperationTypes.Delete Then
                ParentTableCM.RemoveAt(Position)
            Else
                ParentTableCM.EndCurrentEdit()
            End If
            If Not WasOpen Then Connection.Open()
            Tran = Connection.BeginTransaction(TranIsolationLevel)
            UpdateTable(ParentDA, ParentView.Table, Tran)
            If Log Then Globals.WriteToLog(3, Name, LogLine, "", "", "", New SqlCommand("", Connection, Tran))
            Tran.Commit()
            ParentView.Table.AcceptChanges()
        Catch ex As Exception
            Try
                If Not IsNothing(Tran) AndAlso Not IsNothing(Tran.Connection) Then Tran.Rollback()
            Catch
            End Try
            ParentView.Table.RejectChanges()
            Globals.Log(ex, ex.Message, Name)
        Finally
            If Not WasOpen Then Connection.Close()
            QuietPosition = False
        End Try
        ParentTableCM.Refresh()
        If ParentTableCM.Count > 0 Then ParentTableCM.Position = Math.Min(Position, ParentTableCM.Count - 1)
        FormState = BrowseOrNoData()
        PositionChanged()
        RaiseEvent _Deleted(Me, e)
    End Sub

    ''' <summary>
    ''' Search mode: the bound controls show an empty row to type the conditions into; the controls
    ''' tagged SEARCH are opened.
    ''' </summary>
    Private Sub DoSearch()
        RaiseEvent _BeforeSearch()
        SearchRowAdded = False
        If Not IsNothing(ParentTableCM) Then
            SearchPosition = ParentTableCM.Position
            If ParentView.AllowNew Then
                QuietPosition = True
                Try
                    NewRow()
                    SearchRowAdded = True
                Finally
                    QuietPosition = False
                End Try
            End If
        End If
        FormState = Enums.FormStates.Search
    End Sub

    ''' <summary>
    ''' Runs the parent adapter's procedure with the conditions of the SEARCH controls (GenCmd). One
    ''' hit moves to it; several open the result list.
    ''' </summary>
    Private Sub DoSeek()
        Dim Conditions As String = Globals.GenCmd(Me)
        EndSearchRow()
        If Conditions.StartsWith(",") Then Conditions = Conditions.Substring(1)
        SearchResult.Rows.Clear()
        SearchResult.Columns.Clear()
        Try
            Dim Cmd As New SqlCommand("EXEC " & ParentDA.SelectCommand.CommandText & " " & Conditions.Trim, Connection)
            Dim DA As New SqlDataAdapter(Cmd)
            DA.Fill(SearchResult)
        Catch ex As Exception
            FormState = BrowseOrNoData()
            Globals.Log(ex, ex.Message, Name, "EXEC " & ParentDA.SelectCommand.CommandText & " " & Conditions)
            Exit Sub
        End Try
        FormState = BrowseOrNoData()
        Select Case SearchResult.Rows.Count
            Case 0
                MsgBox("Nincs a feltételeknek megfelelő rekord.", MsgBoxStyle.Information, Text)
                PositionChanged()
            Case 1
                ID = CInt(SearchResult.Rows(0).Item(KeyColumnOf(SearchResult)))
            Case Else
                If Not IsNothing(SearchResultFrm) Then SearchResultFrm.Close()
                SearchResultFrm = New SearchResultForm(Me)
                If TypeOf MdiParent Is MainForm Then
                    MdiParent.FormBirth(SearchResultFrm, Nothing)
                Else
                    SearchResultFrm.Show()
                End If
        End Select
    End Sub

    Private Sub DoCancelSearch()
        EndSearchRow()
        FormState = BrowseOrNoData()
        PositionChanged()
        RaiseEvent _SearchCanceled()
    End Sub

    Private Sub EndSearchRow()
        If SearchRowAdded Then
            QuietPosition = True
            Try
                ParentTableCM.CancelCurrentEdit()
                If ParentTableCM.Count > 0 Then ParentTableCM.Position = Math.Min(SearchPosition, ParentTableCM.Count - 1)
            Finally
                QuietPosition = False
            End Try
            SearchRowAdded = False
        End If
    End Sub

    ''' <summary>Hands the current record to the form that opened this one (InsertForm).</summary>
    Private Sub DoPaste()
        If IsNothing(ParentTableCM) OrElse ParentTableCM.Count = 0 Then Exit Sub
        Dim e As New EventArgs.InsertEventArg(False, CType(ParentTableCM.Current, DataRowView), AvailGrid, True)
        RaiseEvent _Copy(Me, e)
        If e.Cancel Then Exit Sub
        If Not IsNothing(CallForm) Then CallForm.Invoke(Me, e)
        If e.Close AndAlso Not e.Cancel Then Close()
    End Sub

#End Region

#Region " Form events "

    ''' <summary>
    ''' The screen's messages are loaded first; _InitializeDataForm runs before the Load handlers, so
    ''' they find the tables loaded.
    ''' </summary>
    Protected Overrides Sub OnLoad(ByVal e As System.EventArgs)
        If Not DesignMode Then
            FollowTheForm(Me)
            LoadMessages(Me.GetType.Name, Connection)
            RaiseEvent _InitializeDataForm()
            ReloadIfParametersSet()
            If IsNothing(ParentTableCM) AndAlso Not IsNothing(ParentView.Table) Then MakeParentTableCM()
            Loaded = True
            If Not IsNothing(ParentTableCM) AndAlso ParentTableCM.Count > 0 Then
                Dim i As Integer = -1
                If _ID > 0 Then i = FindRow(_ID)
                If i < 0 Then
                    If TableStartPosition = Enums.StartPositions.Last Then i = ParentTableCM.Count - 1 Else i = 0
                End If
                QuietPosition = True
                ParentTableCM.Position = i
                QuietPosition = False
                ' The lookups that the setup filled after the records show the record's values.
                For Each b As Binding In ParentTableCM.Bindings
                    b.ReadValue()
                Next
                LoadChildren()
            End If
            FormState = BrowseOrNoData()
            PositionChanged()
        End If
        MyBase.OnLoad(e)
        If Not DesignMode Then ReloadIfParametersSet()
        ' A form not opened for a given record may start on a new one.
        If Not DesignMode AndAlso TableStartPosition = Enums.StartPositions.NewRecord AndAlso _ID <= 0 Then DoAddNew()
    End Sub

    Protected Overrides Sub OnActivated(ByVal e As System.EventArgs)
        MyBase.OnActivated(e)
        If TypeOf MdiParent Is MainForm AndAlso Visible Then CType(MdiParent, MainForm).WhichForm = Me
    End Sub

    Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
        MyBase.OnKeyDown(e)
        If TypeOf MdiParent Is MainForm Then CType(MdiParent, MainForm).CheckShortCut(Me, e)
    End Sub

    ''' <summary>Unsaved changes are confirmed unless NoConfirmOnClose.</summary>
    Protected Overrides Sub OnClosing(ByVal e As CancelEventArgs)
        If Not NoConfirmOnClose AndAlso (_FormState = Enums.FormStates.AddNew Or _FormState = Enums.FormStates.Modify Or _FormState = Enums.FormStates.SaveFailed) Then
            If MsgBox("A módosítások elvesznek. Bezárja az ablakot?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo, Text) <> MsgBoxResult.Yes Then
                e.Cancel = True
            End If
        End If
        MyBase.OnClosing(e)
    End Sub

    ''' <summary>
    ''' With no record there is nothing to check: closing the screen (which validates its fields first) runs no
    ''' field handlers. Mono's Close (WM_CLOSE) validates every field of the window, whose handlers then read
    ''' detail records that aren't there; as on Windows, only the field being left is validated then.
    ''' </summary>
    Public Overrides Function ValidateChildren() As Boolean
        If Not IsNothing(ParentTableCM) AndAlso ParentTableCM.Count = 0 Then Return True
        If InClose Then Return Validate()
        Return MyBase.ValidateChildren()
    End Function

    Private InClose As Boolean

    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
        InClose = (m.Msg = &H10)
        Try
            MyBase.WndProc(m)
        Finally
            InClose = False
        End Try
    End Sub

    ''' <summary>The main window forgets this form and the calling form comes back.</summary>
    Protected Overrides Sub OnClosed(ByVal e As System.EventArgs)
        MyBase.OnClosed(e)
        If Not IsNothing(SearchResultFrm) Then SearchResultFrm.Close()
        If TypeOf MdiParent Is MainForm Then CType(MdiParent, MainForm).FormDeath(Me)
        If Not IsNothing(CallForm) AndAlso TypeOf CallForm.Target Is DataForm Then
            CType(CallForm.Target, DataForm).CalledFormClosed(Me)
        End If
    End Sub

    ''' <summary>A form opened from this one has closed: show again and reload unless _Refresh cancels.</summary>
    Friend Sub CalledFormClosed(ByVal Child As DataForm)
        If IsDisposed Then Exit Sub
        Show()
        Activate()
        Dim e As New EventArgs.InsertEventArg(False, Nothing, Nothing, False)
        RaiseEvent _Refresh(Child, e)
        If Not e.Cancel AndAlso (_FormState = Enums.FormStates.Browse Or _FormState = Enums.FormStates.NoData) Then Reload_ParentTable()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            DataFormComponents.Dispose()
            ErrorProvider.Dispose()
            Connection.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

#End Region

#Region " Helpers "

    ''' <summary>
    ''' Adds a row to ParentView. A check box bound to a new row shows it unticked, and a number box
    ''' 0, so the row starts False and 0 there.
    ''' </summary>
    Private Sub NewRow()
        For Each b As Binding In ParentTableCM.Bindings
            Dim Col As DataColumn = ParentView.Table.Columns(b.BindingMemberInfo.BindingField)
            If Not IsNothing(Col) AndAlso Col.DataType Is GetType(Boolean) AndAlso IsDBNull(Col.DefaultValue) Then Col.DefaultValue = False
            If Not IsNothing(Col) AndAlso TypeOf b.Control Is NumericUpDown AndAlso IsNumberType(Col.DataType) AndAlso IsDBNull(Col.DefaultValue) Then Col.DefaultValue = 0
        Next
        ParentTableCM.AddNew()
    End Sub

    ''' <summary>Takes what the bound controls show into the current row, then ends its edit unless it is kept; a row no control shows stays as it is.</summary>
    Private Sub EndEdit(ByVal CM As CurrencyManager, Optional ByVal KeepEdit As Boolean = False)
        If CM.Bindings.Count > 0 AndAlso CM.Count > 0 AndAlso CM.Position >= 0 Then CType(CM.Current, DataRowView).Row.BeginEdit()
        For Each b As Binding In CM.Bindings
            b.WriteValue()
        Next
        If Not KeepEdit Then CM.EndCurrentEdit()
    End Sub

    ''' <summary>A screen may set the select parameters just after SetParentDataSource: the list is filled again with them.</summary>
    Private Sub ReloadIfParametersSet()
        If Not IsNothing(ParentDA) AndAlso SelectParameters() <> FilledWith Then Reload_ParentTable()
    End Sub

    Private Function SelectParameters() As String
        Dim s As String = ""
        For Each p As SqlParameter In ParentDA.SelectCommand.Parameters
            s &= p.ParameterName & "=" & Convert.ToString(p.Value) & ";"
        Next
        Return s
    End Function

    Private Sub TellNavigator()
        TellNavigator(_FormState)
    End Sub

    Private Sub TellNavigator(ByVal State As Enums.FormStates)
        If TypeOf MdiParent Is MainForm Then
            Dim Main As MainForm = CType(MdiParent, MainForm)
            If Main.WhichForm Is Me Then Main.NavigatorState = State
        End If
    End Sub

    Private Function BrowseOrNoData() As Enums.FormStates
        If IsNothing(ParentTableCM) OrElse ParentTableCM.Count = 0 Then Return Enums.FormStates.NoData
        Return Enums.FormStates.Browse
    End Function

    Private Sub MakeParentTableCM()
        ParentTableCM = CType(BindingContext(ParentView), CurrencyManager)
        RemoveHandler ParentTableCM.PositionChanged, AddressOf ParentTableCM_PositionChanged
        AddHandler ParentTableCM.PositionChanged, AddressOf ParentTableCM_PositionChanged
        RemoveHandler ParentView.ListChanged, AddressOf ParentView_ListChanged
        AddHandler ParentView.ListChanged, AddressOf ParentView_ListChanged
    End Sub

    ''' <summary>
    ''' Mono: a record being edited moves in the list when the field that the list is sorted by changes (or a new one's edit
    ''' ends), and its list manager stays at the index (.NET's follows it), so the next write went into the record that
    ''' took the index: the list manager follows the record (after it has heard of the change).
    ''' </summary>
    Private Sub ParentView_ListChanged(ByVal sender As Object, ByVal e As ListChangedEventArgs)
        If (_FormState = Enums.FormStates.AddNew OrElse _FormState = Enums.FormStates.Modify) AndAlso Not IsNothing(EditedRow) AndAlso (e.ListChangedType = ListChangedType.ItemMoved OrElse e.ListChangedType = ListChangedType.ItemAdded) _
            AndAlso ParentTableCM.Position >= 0 AndAlso ParentTableCM.Position < ParentTableCM.Count AndAlso CType(ParentTableCM.Current, DataRowView).Row IsNot EditedRow Then Reposition(EditedRow)
    End Sub

    ''' <summary>The record that Új or Módosítás began to edit.</summary>
    Private EditedRow As DataRow

    ''' <summary>A move by a bound list or by code also counts as a change of record.</summary>
    Private Sub ParentTableCM_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If Loaded AndAlso Not QuietPosition AndAlso (_FormState = Enums.FormStates.Browse Or _FormState = Enums.FormStates.NoData) Then
            ' Mono's CurrencyManager reports a change on every Refresh too: the same record is no move.
            If ParentTableCM.Position >= 0 AndAlso ParentTableCM.Position < ParentTableCM.Count AndAlso CType(ParentTableCM.Current, DataRowView).Row Is PositionRow Then Exit Sub
            PositionChanged()
        End If
    End Sub

    Private Sub MoveTo(ByVal Position As Integer)
        QuietPosition = True
        Try
            ParentTableCM.Position = Position
        Finally
            QuietPosition = False
        End Try
        PositionChanged()
    End Sub

    ''' <summary>
    ''' Set while a change of record is handled: Mono's CurrencyManager reports a position change on every
    ''' Refresh, which a screen's handler may call; that one is no new record.
    ''' </summary>
    Private InPositionChanged As Boolean
    Private PositionRow As DataRow

    Private Sub PositionChanged()
        If InPositionChanged Then Exit Sub
        If IsNothing(ParentTableCM) OrElse ParentTableCM.Count = 0 OrElse ParentTableCM.Position < 0 Then
            ClearChildren()
            Exit Sub
        End If
        PositionRow = CType(ParentTableCM.Current, DataRowView).Row
        InPositionChanged = True
        Try
            LoadChildren()
            RaiseEvent _PositonChanged()
        Finally
            InPositionChanged = False
        End Try
    End Sub

    Private Sub LoadChildren()
        For Each c As ChildSource In Children
            LoadChild(c)
        Next
    End Sub

    Private Sub LoadChild(ByVal c As ChildSource)
        If IsNothing(ParentTableCM) OrElse ParentTableCM.Count = 0 OrElse ParentTableCM.Position < 0 Then Exit Sub
        Dim Current As DataRowView = CType(ParentTableCM.Current, DataRowView)
        If Not Current.Row.Table.Columns.Contains(c.ParentKey) Then Exit Sub
        Dim Value As Object = Current.Row.Item(c.ParentKey)
        Dim Params As SqlParameterCollection = c.DA.SelectCommand.Parameters
        If Params.Contains("@" & c.ChildKey) Then
            Params("@" & c.ChildKey).Value = Value
        Else
            For Each p As SqlParameter In Params
                If p.Direction = ParameterDirection.Input Then p.Value = Value
            Next
        End If
        Dim Grids As ArrayList = Unbind(Me, c.Table)
        Try
            c.Table.Clear()
            FillTable(c.DA, c.Table)
        Finally
            Rebind(Grids)
        End Try
        FirstRowCurrent(c.Table)
    End Sub

    ''' <summary>Under Mono a list over the table's rows stays before the first row once they are filled again.</summary>
    Private Sub FirstRowCurrent(ByVal Table As DataTable)
        For Each cm As CurrencyManager In ViewManagers(Table)
            If cm.Count > 0 AndAlso cm.Position < 0 Then
                Try
                    cm.Position = 0
                Catch ex As Exception
                    ' Mono's DataGrid with no window yet refuses to follow; the position is set.
                End Try
            End If
        Next
    End Sub

    ''' <summary>A new row that holds only its columns' default values.</summary>
    Private Shared Function Untouched(ByVal Row As DataRow) As Boolean
        For Each Col As DataColumn In Row.Table.Columns
            If Not Col.AutoIncrement AndAlso Not Equals(Row(Col), Col.DefaultValue) Then Return False
        Next
        Return True
    End Function

    ''' <summary>The list managers of the form over views of the table.</summary>
    Private Function ViewManagers(ByVal Table As DataTable) As List(Of CurrencyManager)
        ViewManagers = New List(Of CurrencyManager)
        For Each e As Object In CType(BindingContext, ICollection)
            Dim cm As CurrencyManager = TryCast(CType(e, DictionaryEntry).Value, CurrencyManager)
            If Not IsNothing(cm) AndAlso TypeOf cm.List Is DataView AndAlso CType(cm.List, DataView).Table Is Table Then ViewManagers.Add(cm)
        Next
    End Function

    Private Sub ClearChildren()
        For Each c As ChildSource In Children
            c.Table.Clear()
        Next
    End Sub

    ''' <summary>
    ''' New detail rows take the parent's key once the parent has its own; a typed DataSet starts
    ''' their key at 0.
    ''' </summary>
    Private Sub SetChildKeys(ByVal c As ChildSource, ByVal Parent As DataRowView, ByVal OldKey As Object)
        If Not Parent.Row.Table.Columns.Contains(c.ParentKey) OrElse Not c.Table.Columns.Contains(c.ChildKey) Then Exit Sub
        Dim NewKey As Object = Parent.Row.Item(c.ParentKey)
        For Each r As DataRow In c.Table.Rows
            If r.RowState = DataRowState.Added Then
                If IsDBNull(r(c.ChildKey)) OrElse r(c.ChildKey).ToString = "0" OrElse (Not IsNothing(OldKey) AndAlso r(c.ChildKey).Equals(OldKey)) Then r(c.ChildKey) = NewKey
            End If
        Next
    End Sub

    Private Sub FillTable(ByVal DA As SqlDataAdapter, ByVal Table As DataTable)
        If IsNothing(DA.SelectCommand.Connection) Then DA.SelectCommand.Connection = Connection
        If Globals.DataAdapterTimeout > 0 Then DA.SelectCommand.CommandTimeout = Globals.DataAdapterTimeout
        DA.Fill(Table)
    End Sub

    ''' <summary>
    ''' Mono: a grid with no new-row line (read-only, or its list takes none) whose list fills from empty is
    ''' moved to row 1 before it has the row: it fails in Edit (IndexOutOfRange) and keeps its
    ''' setting_current_cell flag, so no click or key moves it off row 1 again. Such grids over the table are
    ''' unbound while it is read again, with the edit box of their cell closed before it empties (the emptied
    ''' list moves the grid to its first cell, and the box of the cell clicked last would stay shown over its
    ''' row and take the next click); each is given with its data source and member, for Rebind.
    ''' </summary>
    Private Function Unbind(ByVal Parent As Control, ByVal Table As DataTable, Optional ByVal Grids As ArrayList = Nothing) As ArrayList
        If IsNothing(Grids) Then Grids = New ArrayList
        For Each c As Control In Parent.Controls
            Dim Grid As DataGrid = TryCast(c, DataGrid)
            If Not IsNothing(Grid) AndAlso Not IsNothing(Grid.DataSource) AndAlso Not IsNothing(Grid.BindingContext) Then
                Dim cm As CurrencyManager = CType(Grid.BindingContext(Grid.DataSource, Grid.DataMember), CurrencyManager)
                Dim View As DataView = TryCast(cm.List, DataView)
                If Not IsNothing(View) AndAlso View.Table Is Table AndAlso (Grid.ReadOnly OrElse Not View.AllowNew) Then
                    Dim Style As DataGridTableStyle = Grid.TableStyles(Table.TableName)
                    If Not IsNothing(Style) AndAlso Grid.CurrentCell.ColumnNumber < Style.GridColumnStyles.Count AndAlso Grid.CurrentRowIndex < cm.Count Then Grid.EndEdit(Style.GridColumnStyles(Grid.CurrentCell.ColumnNumber), Grid.CurrentRowIndex, True)
                    Grids.Add(New Object() {Grid, Grid.DataSource, Grid.DataMember, View})
                    Grid.DataSource = Nothing
                End If
            End If
            Unbind(c, Table, Grids)
        Next
        Return Grids
    End Function

    Private Sub Rebind(ByVal Grids As ArrayList)
        For Each g As Object() In Grids
            Dim Grid As DataGrid = CType(g(0), DataGrid)
            Grid.SetDataBinding(g(1), CStr(g(2)))
            If Not Kept.Contains(Grid) Then
                Kept.Add(Grid)
                AddHandler CType(g(3), DataView).ListChanged, Sub(s As Object, e As ListChangedEventArgs) KeepOnRows(Grid, CType(s, DataView), e)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Mono: a read-only list grid, moved to row 1 as records come to its empty list (read, or read again), fails before it
    ''' has the row and keeps to row 1 (a click or Down on row 2 left row 1 current). Given after SetParentDataSource (the
    ''' grid unbound before it), it is bound only while its list has records and none is being added or searched for
    ''' (alive then, it took the focus and, left, ended the new one): a new row, or the last record deleted, unbinds it (UnbindList).
    ''' Bound, it marks the record shown (Mono's grid starts on row 1, where a click then changed nothing). Bound again, it
    ''' first hides its edit boxes: one left shown over a cell (clicked before the print view) took that cell's clicks.
    ''' The handlers run after the list manager's and the screen's own.
    ''' </summary>
    Protected Sub ShowListWhileBrowsing(ByVal Grid As DataGrid, ByVal Leave As Control)
        Dim Show As Action = Sub()
                                 If ParentView.Count = 0 Then
                                     UnbindList(Grid, Leave)
                                 ElseIf IsNothing(Grid.DataSource) AndAlso (FormState = Enums.FormStates.Browse OrElse FormState = Enums.FormStates.NoData) AndAlso Not ParentView(ParentView.Count - 1).IsNew Then
                                     HideEditBoxes(Grid)
                                     Grid.Enabled = True
                                     Grid.DataSource = ParentView
                                     If Grid.CurrentRowIndex <> ParentTableCM.Position Then Grid.CurrentRowIndex = ParentTableCM.Position
                                 End If
                             End Sub
        AddHandler ParentView.ListChanged, Sub(s As Object, e As ListChangedEventArgs)
                                               If e.ListChangedType = ListChangedType.ItemAdded AndAlso ParentView(e.NewIndex).IsNew Then
                                                   UnbindList(Grid, Leave)
                                               Else
                                                   Show()
                                               End If
                                           End Sub
        AddHandler _FormStateChanged, Sub(s As Object, e As EventArgs.FormStateChangedEventArg) Show()
        Show()
    End Sub

    ''' <summary>
    ''' A list grid unbound, the focus first going to Leave where it is in the grid or would come back to it (the grid still the
    ''' screen's active control after another screen was in front). Mono: an unbound grid fails when it is left, and entered (a
    ''' click, a Tab) it failed on every move of the focus: it stays disabled until it is bound again.
    ''' </summary>
    Protected Sub UnbindList(ByVal Grid As DataGrid, ByVal Leave As Control)
        If Grid.ContainsFocus OrElse ActiveControl Is Grid OrElse Grid.Contains(ActiveControl) Then Leave.Focus()
        Grid.DataSource = Nothing
        Grid.Enabled = False
    End Sub

    ''' <summary>
    ''' Mono leaves a grid's edit box shown over the cell edited last, with its value; a click there goes to the box, not to the
    ''' grid. For a list grid bound again, and a lines grid as a new record begins (the new record's first click was lost).
    ''' </summary>
    Protected Shared Sub HideEditBoxes(ByVal Grid As DataGrid)
        For Each Box As Control In Grid.Controls
            If TypeOf Box Is DataGridTextBox Then Box.Visible = False
        Next
    End Sub

    Private ReadOnly Kept As New ArrayList

    ''' <summary>
    ''' Mono: a text column's edit box stays "typed into" once its edit has ended (.NET's ends it back to navigating), and a later
    ''' end of an edit, once the grid had moved to another line, wrote the text typed last into that line (a move that scrolls the
    ''' grid ends the edit of the cell moved to: a click on line 1's comment gave it line 2's). A screen's grid puts its boxes back
    ''' here on each move of its cursor, and once its edit is ended as it is left; the Tab that ends an edit reaches the box, hidden
    ''' by then, as a key typed into it, and leaves it navigating too.
    ''' </summary>
    Protected Shared Sub PutBackEditBoxes(ByVal Grid As DataGrid)
        For Each Box As Control In Grid.Controls
            If TypeOf Box Is DataGridTextBox Then
                CType(Box, DataGridTextBox).IsInEditOrNavigateMode = True
                RemoveHandler Box.KeyPress, AddressOf KeyIntoHiddenBox
                AddHandler Box.KeyPress, AddressOf KeyIntoHiddenBox
            End If
        Next
    End Sub

    ''' <summary>
    ''' For an input grid's Enter. Mono: a grid given the focus on its new-row line (an empty list) edits that line without
    ''' adding it to its list, and the first cell typed was lost; the line is added here, as the grid adds it when a click or
    ''' key moves onto it.
    ''' </summary>
    Protected Shared Sub TakeNewLine(ByVal Grid As DataGrid)
        If Grid.CurrentRowIndex = Grid.BindingContext(Grid.DataSource, Grid.DataMember).Count Then Grid.CurrentCell = Grid.CurrentCell
    End Sub

    Private Shared Sub KeyIntoHiddenBox(ByVal sender As Object, ByVal e As KeyPressEventArgs)
        If Not CType(sender, Control).Visible Then CType(sender, DataGridTextBox).IsInEditOrNavigateMode = True
    End Sub

    ''' <summary>
    ''' Mono: a grid whose last row is deleted while current stays on it, past its rows, and fails
    ''' (IndexOutOfRange) on the next move or click; it is bound again, marking the row shown (Mono's grid starts
    ''' on row 1, the list manager stays on its last row). Runs after the grid's list manager (added once the grid is bound).
    ''' </summary>
    Protected Shared Sub KeepOnRows(ByVal Grid As DataGrid, ByVal View As DataView, ByVal e As ListChangedEventArgs)
        If e.ListChangedType = ListChangedType.ItemDeleted AndAlso Not IsNothing(Grid.DataSource) AndAlso Grid.CurrentRowIndex >= View.Count Then
            Dim Source As Object = Grid.DataSource
            Dim Member As String = Grid.DataMember
            Grid.DataSource = Nothing
            Grid.SetDataBinding(Source, Member)
            Dim Position As Integer = Grid.BindingContext(Source, Member).Position
            If Position >= 0 AndAlso Grid.CurrentRowIndex <> Position Then Grid.CurrentRowIndex = Position
        End If
    End Sub

    ''' <summary>
    ''' A new line of a detail list, for a screen's Hozzáadás. Mono: the read-only grid, moved to the first line as it comes to
    ''' the empty list, fails before it has the line and keeps to it (clicks chose no line: Módosítás and Törlés took the last
    ''' one added); it is unbound while the first line comes, and bound again as Rebind binds a grid read into, kept on its
    ''' lines (KeepOnRows: a screen opened with no record listed had none, and a click after the last line was deleted gave an
    ''' error report). The list takes a new line only here.
    ''' </summary>
    Protected Sub AddNewLine(ByVal Grid As DataGrid, ByVal View As DataView)
        Dim CM As CurrencyManager = CType(BindingContext(View), CurrencyManager)
        Dim Empty As Boolean = (CM.Count = 0)
        If Empty Then Grid.DataSource = Nothing
        View.AllowNew = True
        CM.AddNew()
        View.AllowNew = False
        If Empty Then Rebind(New ArrayList From {New Object() {Grid, View, "", View}})
    End Sub

    ''' <summary>
    ''' A lines grid's table style: the columns a user fills, each as "column:header:width", the keys left out (Tab from a
    ''' line's last cell goes on to the next line's first).
    ''' </summary>
    Protected Shared Function LineStyle(ByVal Table As String, ByVal ParamArray Columns() As String) As DataGridTableStyle
        LineStyle = New DataGridTableStyle
        LineStyle.MappingName = Table
        For Each Spec As String In Columns
            Dim Parts() As String = Spec.Split(":"c)
            Dim Column As New DataGridTextBoxColumn
            Column.MappingName = Parts(0)
            Column.HeaderText = Parts(1)
            Column.Width = CInt(Parts(2))
            LineStyle.GridColumnStyles.Add(Column)
        Next
    End Function

    Private Sub FillAssistant(ByVal SQL As String, ByVal Table As DataTable, Optional ByVal Clear As Boolean = True)
        If Clear Then Table.Clear()
        ' An empty SQL leaves the list to the screen (it fills it later): only the empty row is added.
        If SQL = "" Then Exit Sub
        Dim DA As New SqlDataAdapter(SQL, Connection)
        If Globals.DataAdapterTimeout > 0 Then DA.SelectCommand.CommandTimeout = Globals.DataAdapterTimeout
        DA.Fill(Table)
    End Sub

    ''' <summary>Writes the table's changes in Tran; the rows are accepted only after the commit.</summary>
    Private Sub UpdateTable(ByVal DA As SqlDataAdapter, ByVal Table As DataTable, ByVal Tran As SqlTransaction)
        If IsNothing(DA) Then Exit Sub
        For Each Cmd As SqlCommand In New SqlCommand() {DA.InsertCommand, DA.UpdateCommand, DA.DeleteCommand, DA.SelectCommand}
            If Not IsNothing(Cmd) Then
                Cmd.Connection = Tran.Connection
                Cmd.Transaction = Tran
            End If
        Next
        DA.AcceptChangesDuringUpdate = False
        ' The commands that a SqlCommandBuilder makes for the adapter join the transaction too.
        Dim JoinTran As SqlRowUpdatingEventHandler = Sub(s As Object, ev As SqlRowUpdatingEventArgs)
                                                         If Not IsNothing(ev.Command) Then ev.Command.Transaction = Tran
                                                     End Sub
        AddHandler DA.RowUpdating, JoinTran
        Try
            DA.Update(Table)
        Finally
            RemoveHandler DA.RowUpdating, JoinTran
            If Not IsNothing(DA.SelectCommand) Then DA.SelectCommand.Transaction = Nothing
        End Try
    End Sub

    Private Shared Sub InsertFirst(ByVal Table As DataTable, ByVal Row As DataRow)
        Table.Rows.InsertAt(Row, 0)
        Row.AcceptChanges()
    End Sub

    Private Shared Function IsNumberType(ByVal t As Type) As Boolean
        Return t Is GetType(Integer) OrElse t Is GetType(Short) OrElse t Is GetType(Long) OrElse t Is GetType(Byte) OrElse t Is GetType(Decimal) OrElse t Is GetType(Double) OrElse t Is GetType(Single)
    End Function

    ''' <summary>The key column: the table's primary key, else ColumnPrefix_UniId, else the first column.</summary>
    Private Function KeyColumn() As String
        If IsNothing(ParentView.Table) Then Return ""
        Return KeyColumnOf(ParentView.Table)
    End Function

    Friend Function KeyColumnOf(ByVal Table As DataTable) As String
        If Table.PrimaryKey.Length = 1 AndAlso Table.Columns.Contains(Table.PrimaryKey(0).ColumnName) Then Return Table.PrimaryKey(0).ColumnName
        If ColumnPrefix <> "" AndAlso Table.Columns.Contains(ColumnPrefix & "_UniId") Then Return ColumnPrefix & "_UniId"
        If Not IsNothing(ParentView.Table) AndAlso ParentView.Table.PrimaryKey.Length = 1 AndAlso Table.Columns.Contains(ParentView.Table.PrimaryKey(0).ColumnName) Then Return ParentView.Table.PrimaryKey(0).ColumnName
        For Each c As DataColumn In Table.Columns
            If c.ColumnName.EndsWith("_UniId") Then Return c.ColumnName
        Next
        Return Table.Columns(0).ColumnName
    End Function

    ''' <summary>Makes Row current without counting it as a move.</summary>
    Protected Sub Reposition(ByVal Row As DataRow)
        For i As Integer = 0 To ParentView.Count - 1
            If ParentView(i).Row Is Row Then
                QuietPosition = True
                ParentTableCM.Position = i
                QuietPosition = False
                Exit Sub
            End If
        Next
    End Sub

    Private Function CurrentKey() As Object
        If IsNothing(ParentTableCM) OrElse ParentTableCM.Count = 0 OrElse ParentTableCM.Position < 0 Then Return Nothing
        Return CType(ParentTableCM.Current, DataRowView).Row.Item(KeyColumn)
    End Function

    ''' <summary>Index in ParentView of the row whose key is Key, or -1.</summary>
    Private Function FindRow(ByVal Key As Object) As Integer
        If IsNothing(ParentView.Table) OrElse ParentView.Table.Columns.Count = 0 Then Return -1
        Dim Column As String = KeyColumn()
        For i As Integer = 0 To ParentView.Count - 1
            Dim v As Object = ParentView(i).Row.Item(Column)
            If Not IsDBNull(v) AndAlso v.ToString = Key.ToString Then Return i
        Next
        Return -1
    End Function

    Private Function LogText(ByVal Row As DataRowView) As String
        Dim s As String = ""
        For Each f As String In LogFields.Split(","c)
            If f.Trim <> "" AndAlso Row.Row.Table.Columns.Contains(f.Trim) Then
                Dim r As DataRow = Row.Row
                Dim v As Object
                If r.RowState = DataRowState.Deleted Then v = r(f.Trim, DataRowVersion.Original) Else v = r(f.Trim)
                s &= IIf(s = "", "", ", ") & v.ToString
            End If
        Next
        Return s
    End Function

    ''' <summary>
    ''' Under Mono a number box bound in InitializeComponent keeps a binding context of its own, and
    ''' with it a record of its own: every bound control follows the form's. A field on a tab page may have
    ''' no manager at all (its page took the form's context unannounced: Utasok opened after another screen
    ''' saved only the name), and is bound to the form's too.
    ''' </summary>
    Private Sub FollowTheForm(ByVal Parent As Control)
        For Each c As Control In Parent.Controls
            If TypeOf c Is UpDownBase Then BesideArrows(c)
            If TypeOf c Is DataGrid Then
                TicksOnNoRow(c, Nothing)
                AddHandler CType(c, DataGrid).DataSourceChanged, AddressOf TicksOnNoRow
                AddHandler c.Enter, AddressOf PassEmptyGrid
            End If
            For Each b As Binding In New ArrayList(c.DataBindings)
                If IsNothing(b.BindingManagerBase) OrElse b.BindingManagerBase IsNot BindingContext(b.DataSource, b.BindingMemberInfo.BindingPath) Then
                    Dim Again As New Binding(b.PropertyName, b.DataSource, b.BindingMemberInfo.BindingMember, b.FormattingEnabled, b.DataSourceUpdateMode, b.NullValue, b.FormatString, b.FormatInfo)
                    ' Mono's removed binding stays hooked to the control and to its own record.
                    c.DataBindings.Remove(b)
                    b.ControlUpdateMode = ControlUpdateMode.Never
                    b.DataSourceUpdateMode = DataSourceUpdateMode.Never
                    c.BindingContext = BindingContext
                    c.DataBindings.Add(Again)
                End If
            Next
            FollowTheForm(c)
        Next
    End Sub

    ''' <summary>
    ''' Mono starts a tick column's edit state on row 1, empty (its editing row 0, not -1): row 1 shows unticked whatever its
    ''' value until a cell of the column is edited. The state is started on no row, as an ended edit leaves it; so too for the
    ''' columns that the grid makes for its list as it is bound.
    ''' </summary>
    Private Shared Sub TicksOnNoRow(ByVal Grid As Object, ByVal e As System.EventArgs)
        Dim EditingRow As Reflection.FieldInfo = GetType(DataGridBoolColumn).GetField("editing_row", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        If IsNothing(EditingRow) Then Exit Sub
        For Each Style As DataGridTableStyle In CType(Grid, DataGrid).TableStyles
            For Each Column As DataGridColumnStyle In Style.GridColumnStyles
                If TypeOf Column Is DataGridBoolColumn Then EditingRow.SetValue(Column, -1)
            Next
        Next
    End Sub

    ''' <summary>
    ''' Mono: a grid with no line (its list empty, and no new-row line: read-only, or a list that takes no new rows) fails on
    ''' Tab (IndexOutOfRange in ScrollToRow; the program ended): entered, by a click or a Tab, it hands the focus on. Its edit
    ''' controls are hidden first: a combo column's combo stays shown after its edit, and the focus went to it, in the grid; and
    ''' its tick columns' edit, left on a line gone (a departure begun, then the line's Mégse), is ended on no row: the grid
    ''' wrote it to that line as the focus left (IndexOutOfRange in Commit).
    ''' </summary>
    Protected Sub PassEmptyGrid(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Grid As DataGrid = CType(sender, DataGrid)
        If IsNothing(Grid.DataSource) Then Exit Sub
        Dim List As IBindingList = TryCast(CType(Grid.BindingContext(Grid.DataSource, Grid.DataMember), CurrencyManager).List, IBindingList)
        If Not IsNothing(List) AndAlso List.Count = 0 AndAlso (Grid.ReadOnly OrElse Not List.AllowNew) Then
            For Each Box As Control In Grid.Controls
                Box.Visible = False
            Next
            TicksOnNoRow(Grid, Nothing)
            SelectNextControl(Grid, True, True, True, True)
        End If
    End Sub

    ''' <summary>
    ''' Mono docks a number box's text (filling) before its up/down buttons, so the text runs under them and a
    ''' right-aligned value is hidden; docked after them (in front), it keeps beside them.
    ''' </summary>
    Friend Shared Sub BesideArrows(ByVal Box As Control)
        For Each t As Control In New ArrayList(Box.Controls)
            If TypeOf t Is TextBox Then t.BringToFront()
        Next
    End Sub

    Private Sub SaveSearchColors(ByVal Parent As Control)
        For Each c As Control In Parent.Controls
            If Not SearchColors.ContainsKey(c) Then SearchColors(c) = c.BackColor
            SaveSearchColors(c)
        Next
    End Sub

    Private Sub RestoreSearchColors()
        For Each c As Control In SearchColors.Keys
            c.BackColor = CType(SearchColors(c), Color)
        Next
        SearchColors.Clear()
    End Sub

#End Region

End Class
