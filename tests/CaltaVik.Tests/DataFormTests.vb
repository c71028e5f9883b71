Imports System.Data.SqlClient
Imports Xunit

Namespace Global.CaltaVik.Tests

    ''' <summary>
    ''' Drives the main program's token-type screen (a DataForm) through the toolbar's entry point,
    ''' NavigatorEvents, against the SQL Server stand-in. Globals.ConnectionString is shared, so the
    ''' test classes run one at a time.
    ''' </summary>
    <Collection("Globals")>
    Public Class DataFormTests
        Implements IDisposable

        ''' <summary>
        ''' Every test gets its own database, which Dispose releases, so inserts, drops and deletes
        ''' stay inside one test.
        ''' </summary>
        Private ReadOnly Sql As New BRADENO.SqlStandIn()
        ''' <summary>
        ''' The screen is built in the constructor but shown only by Open or by FormBirth, so each
        ''' test decides how it is hosted.
        ''' </summary>
        Private ReadOnly Screen As BRADENO.daldelorTokenType
        ''' <summary>
        ''' Only the tests that need the toolbar set this, so Dispose disposes it only when present.
        ''' </summary>
        Private Main As CaltaVik.MainForm

        Public Sub New()
            Globals.ConnectionString = Sql.ConnectionString
            Globals.Version = New Version(3, 0)
            ' Of the three rows, only the first two have SysActive 1. Sorted by name, the
            ' second-inserted row ("Alfa kártya") comes first, and the later asserts rely on that
            ' order.
            Sql.Execute("INSERT INTO istTokenType (tokentype_SysActive, tokentype_Name, tokentype_Invoice, tokentype_Active, tokentype_Own) VALUES (1, @p0, 0, 1, 0)", "Béta utalvány")
            Sql.Execute("INSERT INTO istTokenType (tokentype_SysActive, tokentype_Name, tokentype_Invoice, tokentype_Active, tokentype_Own) VALUES (1, @p0, 1, 1, 0)", "Alfa kártya")
            Sql.Execute("INSERT INTO istTokenType (tokentype_SysActive, tokentype_Name, tokentype_Invoice, tokentype_Active, tokentype_Own) VALUES (0, @p0, 0, 0, 0)", "Régi")
            Screen = New BRADENO.daldelorTokenType()
        End Sub

        Private Sub Open()
            Screen.Show()
            Application.DoEvents()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            ' NoConfirmOnClose keeps a test that ends mid-edit from raising a question during
            ' Close that nobody would answer.
            Screen.NoConfirmOnClose = True
            Screen.Close()
            Screen.Dispose()
            If Not IsNothing(Main) Then Main.Dispose()
            Sql.Dispose()
        End Sub

        Private Sub Press(ByVal Type As NavigatorEventTypes, ByVal Button As NavigatorButtons)
            ' This is the same entry point the toolbar uses. DoEvents lets queued window work
            ' finish before the asserts run.
            Screen.NavigatorEvents(New EventArgs.NavigatorEventTypeEventArg(Type, Button))
            Application.DoEvents()
        End Sub

        Private Function Scalar(ByVal Query As String) As Object
            Using c As New SqlConnection(Sql.ConnectionString), cmd As New SqlCommand(Query, c)
                c.Open()
                Return cmd.ExecuteScalar()
            End Using
        End Function

        Private Function CurrentName() As String
            ' The name is read from the current row of ParentTableCM, so it follows the position
            ' and not what the controls display.
            Return CStr(Screen.ParentTableCM.Current("tokentype_Name"))
        End Function

        ''' <summary>Answers the next message box (or error window) with Button, from inside its modal loop.</summary>
        Private Sub Answer(ByVal Button As DialogResult)
            ' Answer must be armed before the action that opens the window. The first matching
            ' window found takes Button, whether it is a message box or an error report.
            Dim t As New Timer
            t.Interval = 100
            AddHandler t.Tick, Sub()
                                   For Each f As Form In Application.OpenForms
                                       If f.GetType.Name = "MessageBoxForm" OrElse TypeOf f Is CaltaVik.ErrorForm Then
                                           t.Stop()
                                           f.DialogResult = Button
                                           Exit For
                                       End If
                                   Next
                               End Sub
            t.Start()
        End Sub

        <Fact>
        Public Sub MainFormToolbarFollowsTheScreen()
            Main = New CaltaVik.MainForm()
            Main.Show()
            ' FormBirth with no caller makes Screen the main form's active data form, and the
            ' toolbar's commands then follow its state.
            Main.FormBirth(Screen, Nothing)
            Application.DoEvents()

            Assert.Same(Screen, Main.WhichForm)
            Assert.Equal(FormStates.Browse, Main.NavigatorState)
            Assert.True(Main.Modify_Command.Enabled)
            Assert.False(Main.Ok_Command.Enabled)
            ' The screen allows no printing (SetNaviButtons).
            Assert.False(Main.Print_Command.Enabled)

            ' In Modify the toolbar swaps over: Ok turns on and Modify turns off.
            Press(NavigatorEventTypes.Edit, NavigatorButtons.ModifyBTN)
            Assert.Equal(FormStates.Modify, Main.NavigatorState)
            Assert.True(Main.Ok_Command.Enabled)
            Assert.False(Main.Modify_Command.Enabled)

            Press(NavigatorEventTypes.Edit, NavigatorButtons.CancelSaveBTN)
            Assert.Equal(FormStates.Browse, Main.NavigatorState)
            Assert.True(Main.Modify_Command.Enabled)
        End Sub

        <Fact>
        Public Sub PasteClosesTheCalledFormAndShowsTheCallingOne()
            Main = New CaltaVik.MainForm()
            Main.Show()
            Main.FormBirth(Screen, Nothing)
            Application.DoEvents()
            Dim Called As New BRADENO.daldelorTokenType()
            ' Opening a second screen with Screen as its caller hides the caller while the called
            ' screen is active.
            Main.FormBirth(Called, Screen)
            Application.DoEvents()
            Assert.False(Screen.Visible)
            Assert.Same(Called, Main.WhichForm)

            ' A Close event carrying InsertBTN is the paste from the called screen. It must close
            ' that screen and hand the toolbar back to the caller.
            Called.NavigatorEvents(New EventArgs.NavigatorEventTypeEventArg(NavigatorEventTypes.Close, NavigatorButtons.InsertBTN))
            Application.DoEvents()

            Assert.False(Called.Visible)
            Assert.True(Screen.Visible)
            Assert.Same(Screen, Main.WhichForm)
            ' The caller's two loaded rows are unchanged by the round trip.
            Assert.Equal(2, Screen.ParentTableCM.Count)
        End Sub

        <Fact>
        Public Sub LoadShowsTheFilteredRowsSortedOnTheFirstRecord()
            Open()
            ' Two of the three rows load, because the one with SysActive 0 is left out.
            Assert.Equal(2, Screen.ParentTableCM.Count)
            Assert.Equal("Alfa kártya", CurrentName())
            Assert.Equal(FormStates.Browse, Screen.FormState)
            ' In Browse the edit fields are disabled.
            Assert.False(Screen.tokentype_Name.Enabled)
            ' The lookup list starts with the placeholder row.
            Assert.Equal("--- Üres ---", Screen.TokenTypeDS1.istClient.Rows(0)("client_Name"))
        End Sub

        <Fact>
        Public Sub MovesFollowTheToolbar()
            Open()
            ' Bottom moves to "Béta utalvány", the last row by name. Down from there finds no next
            ' row and stays at position 1.
            Press(NavigatorEventTypes.Move, NavigatorButtons.BottomBTN)
            Assert.Equal("Béta utalvány", CurrentName())
            Press(NavigatorEventTypes.Move, NavigatorButtons.DownBTN)
            Assert.Equal(1, Screen.ParentTableCM.Position)
            Press(NavigatorEventTypes.Move, NavigatorButtons.UpBTN)
            ' Up goes back to position 0, the first row by name.
            Assert.Equal("Alfa kártya", CurrentName())
        End Sub

        <Fact>
        Public Sub NewRecordIsSavedAndGetsItsKey()
            Open()
            Press(NavigatorEventTypes.Edit, NavigatorButtons.AddNewBTN)
            Assert.Equal(FormStates.AddNew, Screen.FormState)
            ' AddNew enables the fields so a value can be typed.
            Assert.True(Screen.tokentype_Name.Enabled)
            Screen.tokentype_Name.Text = "Cafeteria"
            Screen.tokentype_Active.Checked = True
            ' Save writes the row and brings back the key the database assigned. The asserts
            ' compare that key with both the current row and Screen.ID.
            Press(NavigatorEventTypes.Edit, NavigatorButtons.SaveBTN)

            Assert.Equal(FormStates.Browse, Screen.FormState)
            Dim id As Integer = CInt(Scalar("SELECT tokentype_UniId FROM istTokenType WHERE tokentype_Name = 'Cafeteria'"))
            Assert.Equal(id, CInt(Screen.ParentTableCM.Current("tokentype_UniId")))
            Assert.Equal(id, Screen.ID)
            ' There are three rows now: the two loaded plus the saved one.
            Assert.Equal(3, Screen.ParentTableCM.Count)
        End Sub

        <Fact>
        Public Sub ModifiedRecordIsWrittenBack()
            Open()
            Press(NavigatorEventTypes.Edit, NavigatorButtons.ModifyBTN)
            Assert.Equal(FormStates.Modify, Screen.FormState)
            Screen.tokentype_Name.Text = "Alfa kártya 2"
            Press(NavigatorEventTypes.Edit, NavigatorButtons.SaveBTN)

            Assert.Equal(FormStates.Browse, Screen.FormState)
            Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM istTokenType WHERE tokentype_Name = 'Alfa kártya 2'")))
            ' Unchanged shows that the row's changes were accepted once the write succeeded.
            Assert.Equal(DataRowState.Unchanged, CType(Screen.ParentTableCM.Current, DataRowView).Row.RowState)
        End Sub

        ' 12.2: a rename that the list's sort moves writes into its own record only.
        <Fact>
        Public Sub RenameSavesOnlyItsOwnRecord()
            Open()
            Press(NavigatorEventTypes.Move, NavigatorButtons.BottomBTN)
            ' After Bottom and Top, the current row is "Alfa kártya" again, reached by moving
            ' rather than by loading.
            Press(NavigatorEventTypes.Move, NavigatorButtons.TopBTN)
            Press(NavigatorEventTypes.Edit, NavigatorButtons.ModifyBTN)
            Screen.tokentype_Name.Text = "Omega"
            Screen.tokentype_Invoice.Checked = False
            ' ValidateChildren pushes the typed name and the cleared checkbox into the row before
            ' Save, as leaving the fields would.
            Screen.ValidateChildren()
            Press(NavigatorEventTypes.Edit, NavigatorButtons.SaveBTN)

            ' "Omega" sorts after "Béta", so the save reorders the list. Only the renamed row may
            ' change, and the current row must still be the renamed one.
            Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM istTokenType WHERE tokentype_Name = 'Omega' AND tokentype_Invoice = 0")))
            Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM istTokenType WHERE tokentype_Name = N'Béta utalvány'")))
            Assert.Equal("Omega", CurrentName())
        End Sub

        <Fact>
        Public Sub FailedSaveRollsBackAndKeepsTheRecordInEdit()
            Main = New CaltaVik.MainForm()
            Main.Show()
            Main.FormBirth(Screen, Nothing)
            Application.DoEvents()
            Press(NavigatorEventTypes.Edit, NavigatorButtons.ModifyBTN)
            Screen.tokentype_Name.Text = "Soha"
            ' Dropping the table makes the save's SQL fail. Answer is armed before Save so the
            ' error window that follows gets answered.
            Sql.Execute("DROP TABLE istTokenType")
            Answer(DialogResult.OK)
            Press(NavigatorEventTypes.Edit, NavigatorButtons.SaveBTN)

            ' After the failure the screen stays in Modify, the toolbar shows SaveFailed, and the
            ' row keeps its Modified state, so the edit is not lost.
            Assert.Equal(FormStates.Modify, Screen.FormState)
            Assert.Equal(FormStates.SaveFailed, Main.NavigatorState)
            Assert.Equal(DataRowState.Modified, CType(Screen.ParentTableCM.Current, DataRowView).Row.RowState)

            Press(NavigatorEventTypes.Edit, NavigatorButtons.CancelSaveBTN)
            Assert.Equal(FormStates.Browse, Screen.FormState)
            ' Cancelling after the failed save brings the name back to its value before the edit.
            Assert.Equal("Alfa kártya", CurrentName())
        End Sub

        ' The token-type screen has no search of its own and no SEARCH controls, so the seek asks its
        ' procedure for every active record; the result columns are given as a searching screen's
        ' _InitializeDataForm gives them.
        <Fact>
        Public Sub SeekWithSeveralHitsOpensTheResultList()
            Open()
            ' The three arrays give each result column's caption, field name and width, in
            ' matching order.
            Screen.InitSearch(New String() {"ID", "Név"}, New String() {"tokentype_UniId", "tokentype_Name"}, New Short() {0, 200})
            Press(NavigatorEventTypes.Search, NavigatorButtons.SearchBTN)
            Assert.Equal(FormStates.Search, Screen.FormState)
            Press(NavigatorEventTypes.Search, NavigatorButtons.SeekBTN)

            Assert.Equal(FormStates.Browse, Screen.FormState)
            ' Two active rows mean two hits, so the result list opens, and the screen counts as a
            ' ShowForm while the list is open.
            Assert.Equal(2, Screen.SearchResult.Rows.Count)
            Assert.True(Screen.SearchResultFrm.Visible)
            Assert.Equal(FormTypes.ShowForm, Screen.FormType)
            Screen.SearchResultFrm.Close()
            Application.DoEvents()
            ' Closing the list clears SearchResultFrm and sets the form type back to DataFrom.
            Assert.Null(Screen.SearchResultFrm)
            Assert.Equal(FormTypes.DataFrom, Screen.FormType)
        End Sub

        ' 12.4: a hit picked in the result list moves the screen to its record.
        <Fact>
        Public Sub PickedSearchHitIsShown()
            Open()
            Screen.InitSearch(New String() {"ID", "Név"}, New String() {"tokentype_UniId", "tokentype_Name"}, New Short() {0, 200})
            Press(NavigatorEventTypes.Search, NavigatorButtons.SearchBTN)
            Press(NavigatorEventTypes.Search, NavigatorButtons.SeekBTN)
            Dim Grid As DataGrid = CType(Screen.SearchResultFrm.Controls.Find("SearchResultGrid", True)(0), DataGrid)
            ' The list shows the hits by name: Alfa, then Béta.
            Grid.CurrentCell = New DataGridCell(1, 1)
            Application.DoEvents()
            Assert.Equal("Béta utalvány", CurrentName())
        End Sub

        <Fact>
        Public Sub SeekWithOneHitMovesToIt()
            Open()
            ' The screen already holds two rows, but after this update only one row is active in
            ' the database. The seek finds that single hit and moves to it without opening a list,
            ' while the loaded list keeps both rows.
            Sql.Execute("UPDATE istTokenType SET tokentype_SysActive = 0 WHERE tokentype_Name = @p0", "Alfa kártya")
            Press(NavigatorEventTypes.Search, NavigatorButtons.SearchBTN)
            Press(NavigatorEventTypes.Search, NavigatorButtons.SeekBTN)

            Assert.Null(Screen.SearchResultFrm)
            Assert.Equal("Béta utalvány", CurrentName())
            Assert.Equal(2, Screen.ParentTableCM.Count)
        End Sub

        <Fact>
        Public Sub CancelDropsTheNewRecord()
            Open()
            Press(NavigatorEventTypes.Edit, NavigatorButtons.AddNewBTN)
            Screen.tokentype_Name.Text = "Eldobott"
            ' Cancel drops the added row from the list, and nothing reaches the database.
            Press(NavigatorEventTypes.Edit, NavigatorButtons.CancelSaveBTN)

            Assert.Equal(FormStates.Browse, Screen.FormState)
            Assert.Equal(2, Screen.ParentTableCM.Count)
            Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM istTokenType WHERE tokentype_Name = 'Eldobott'")))
        End Sub

        <Fact>
        Public Sub DeleteAskedAndConfirmedRemovesTheRecord()
            Open()
            ' Yes answers the delete question. The current row is "Alfa kártya", first by name, so
            ' that is the row removed.
            Answer(DialogResult.Yes)
            Press(NavigatorEventTypes.Edit, NavigatorButtons.DeleteBTN)

            Assert.Equal(1, Screen.ParentTableCM.Count)
            Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM istTokenType WHERE tokentype_Name = 'Alfa kártya'")))
        End Sub

        <Fact>
        Public Sub DeleteRefusedKeepsTheRecord()
            Open()
            ' No refuses the delete, so both the list and the database keep the row.
            Answer(DialogResult.No)
            Press(NavigatorEventTypes.Edit, NavigatorButtons.DeleteBTN)

            Assert.Equal(2, Screen.ParentTableCM.Count)
            Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM istTokenType WHERE tokentype_Name = 'Alfa kártya'")))
        End Sub

    End Class

End Namespace
