' A Windows Forms data form for maintaining programs grouped by catalog. It loads lookup lists and
' the country and picture child rows, validates a record before saving, and writes new country
' links inside the save transaction. After each save, delete, cancel or step it rebuilds a
' catalog-to-program tree and reselects the current program. When `_isOpenedFromReservation` is
' set, it limits everything to catalog 0 and writes the chosen program's id into the reservation's
' current row. `ProgCode` is captured in `_BeforeSaveing` and is the lookup key in `_Saveing` and
' `_Saved`, so it must be set before those two handlers run.
Option Explicit On 

Imports CaltaVik
Imports CaltaVik.CommonTypes

Partial Public Class daldelorProgram
    Inherits CaltaVik.DataForm
    
#Region " Private methods " 

    Private Sub daldelorProgram__InitializeDataForm() Handles Me._InitializeDataForm
        If _isOpenedFromReservation Then
            ' `filterProgram` is appended to every parent row filter built in this form (here and
            ' in Load, `_Saved` and `Active_CheckedChanged`), so a reservation caller only ever
            ' sees catalog 0 programs.
            filterProgram = " AND prog_catalog_UniId = 0"
        End If

        SetNaviButtons(True, True, True, False, False, False, True)

        AddAssistantView("SELECT catalog_UniId, catalog_Name, catalog_B2B, catalog_B2C, catalog_Active FROM istCatalog WHERE catalog_SysActive = 1 ORDER BY catalog_Name", _
            ProgramDS.istCatalog, "Egyéni", 1)
        If Not _isOpenedFromReservation Then
            ' Adds a -1 placeholder catalog with all flags false. `AcceptChanges` keeps it from
            ' being treated as a pending insert. The tree skips it, Save rejects it, and `_AddNew`
            ' starts new records on it.
            With ProgramDS.istCatalog.Rows.Add(New Object() {-1, "--- Üres ---", False, False, False})
                .EndEdit()
                .AcceptChanges()
            End With
        End If
        AddAssistantView("SELECT lang_UniId, lang_Name FROM istLanguage WHERE lang_active = 1 AND lang_SysActive = 1 ORDER BY lang_Name", _
            ProgramDS.istLanguage, "--- Üres ---", 1)
        AddAssistantView("SELECT user_UniId, user_Name FROM istUser WHERE user_Organizer = 1 AND user_Active = 1 AND user_SysActive = 1 ORDER BY user_Name", _
            ProgramDS.istUser, "--- Üres ---", 1)
        AddAssistantView("SELECT progtype_UniId, progtype_Name FROM istProgramType WHERE progtype_SysActive = 1 ORDER BY progtype_Name", _
            ProgramDS.istProgramType, "--- Üres ---", 1)
        AddAssistantView("SELECT country_UniId, country_NameHUN FROM istCountry WHERE country_SysActive = 1 ORDER BY country_NameHUN", _
                 ProgramDS.istCountry, "--- Üres ---", 1)

        ' Both child tables are linked to the parent through `prog_UniId`. Country rows are also
        ' written explicitly in `_Saveing`.
        AddChildDataSource(ProgramDS.istProgramCountry, ProgramCountryDA, "prog_UniId", "progcountry_prog_UniId", False)
        AddChildDataSource(ProgramDS.istProgramPicture, ProgramPictureDA, "prog_UniId", "progpic_prog_UniId", True)

        SetParentDataSource(ProgramDA, "prog_Name", "prog_Active = 1" & filterProgram)

        ' These currency managers drive the add and delete buttons. `ProgCountryCM.Count` is also
        ' Save's check that at least one country is attached.
        ProgCountryCM = CType(BindingContext(ProgramCountryView), CurrencyManager)
        ProgCountryCM = CType(BindingContext(ProgramCountryView), CurrencyManager)
        progPicCM = CType(BindingContext(ProgramPictureView), CurrencyManager)

    End Sub

    ''' <summary>
    ''' The service button is enabled only in View. The closing `SetControlsStateOnPersonal` call
    ''' can still disable it: for example, in View with catalog 0, this line enables it, then `0
    ''' &gt; 0` is false and it is disabled.
    ''' </summary>
    Private Sub daldelorProgram__FormStateChanged(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.FormStateChangedEventArg) Handles Me._FormStateChanged
        Select Case FormState
            Case CaltaVik.Enums.FormStates.New_REC
                'itt kell biztosítani, hogy a program fülről ne lehessen service-t hozzáadni, csak ha már létezik
                ProgramServiceBTN.Enabled = False
                c_prog_Name.Focus()
            Case CaltaVik.Enums.FormStates.New_REC_WDATA
                ProgramServiceBTN.Enabled = False
                c_prog_Name.Focus()
                ParentTableCM.Refresh()
            Case CaltaVik.Enums.FormStates.Modify
                ProgramServiceBTN.Enabled = False
            Case CaltaVik.Enums.FormStates.No_REC_EMPTY
                ProgramServiceBTN.Enabled = False
            Case CaltaVik.Enums.FormStates.View
                ProgramServiceBTN.Enabled = True
                ErrorProvider.SetError(c_prog_Name, "")
                ErrorProvider.SetError(c_prog_Code, "")
                ErrorProvider.SetError(n_prog_progtype_UniId, "")
                ErrorProvider.SetError(n_prog_catalog_UniId, "")
                CountryView.RowFilter = ""
                ParentTableCM.Refresh()
        End Select
        SetControlsStateOnPersonal()
    End Sub

    ''' <summary>
    ''' Every field check runs even after an earlier one fails, so all error markers show at once.
    ''' Any failure sets `e.Cancel`.
    ''' </summary>
    Private Sub daldelorProgram__Save(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.SaveEventArg) Handles Me._Save
        'itt kell gondoskodni az adatok ellenőrzéséről, és a redundáns adatok megszüntetéséről.
        If c_prog_Name.Text = "" Then
            ErrorProvider.SetError(c_prog_Name, Globals.GetMessage(15))
            e.Cancel = True
        ElseIf FormState = CaltaVik.Enums.FormStates.New_REC Then
            ' Name uniqueness is checked only for new records and only within the current record's
            ' catalog. Single quotes are doubled so the name fits the SQL literal.
            If Globals.ExecuteScalar("SELECT COUNT(*) FROM istProgram WHERE prog_SysActive = 1 AND prog_Name = '" & c_prog_Name.Text.Replace("'", "''") & _
                "' AND prog_catalog_UniId = " & ParentTableCM.Current("prog_catalog_UniId").ToString, Nothing, False) > 0 Then
                ErrorProvider.SetError(c_prog_Name, Globals.GetMessage(180))
                e.Cancel = True
            Else
                ErrorProvider.SetError(c_prog_Name, "")
            End If
        Else
            ErrorProvider.SetError(c_prog_Name, "")
        End If
        If c_prog_Code.Text = "" Then
            ErrorProvider.SetError(c_prog_Code, Globals.GetMessage(16))
            e.Cancel = True
        ElseIf (FormState = CaltaVik.Enums.FormStates.New_REC) Then
            ' Code uniqueness is checked across all active programs regardless of catalog. This is
            ' what lets `_Saveing` and `_Saved` find the row by code.
            If Globals.ExecuteScalar("SELECT COUNT(*) FROM istProgram WHERE prog_SysActive = 1 AND prog_Code = '" & c_prog_Code.Text.Replace("'", "''") & "'", Nothing, False) > 0 Then
                ErrorProvider.SetError(c_prog_Code, Globals.GetMessage(179))
                e.Cancel = True
            Else
                ErrorProvider.SetError(c_prog_Code, "")
            End If
        Else
            ErrorProvider.SetError(c_prog_Code, "")
        End If

        ' Fails when the selected type id is 0 or when nothing is selected (`Not ... <> -1` means
        ' `SelectedIndex = -1`).
        If n_prog_progtype_UniId.SelectedValue = 0 Or (Not n_prog_progtype_UniId.SelectedIndex <> -1) Then
            ErrorProvider.SetError(n_prog_progtype_UniId, Globals.GetMessage(17))
            e.Cancel = True
        Else
            ErrorProvider.SetError(n_prog_progtype_UniId, "")
        End If

        ' The -1 placeholder added in Initialize counts as no catalog chosen.
        If (n_prog_catalog_UniId.SelectedValue = -1) Or (n_prog_catalog_UniId.SelectedIndex = -1) Then
            ErrorProvider.SetError(n_prog_catalog_UniId, Globals.GetMessage(19))
            e.Cancel = True
        Else
            ErrorProvider.SetError(n_prog_catalog_UniId, "")
        End If

        ' The country requirement is reached only when all field checks pass, so its message box
        ' never appears alongside error markers.
        If e.Cancel Then Exit Sub

        If ProgCountryCM.Count = 0 Then
            e.Cancel = True
            MsgBox(Globals.GetMessage(487), MsgBoxStyle.Exclamation, "Program")
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' `DefaultButton2` makes No the default answer. Answering No cancels the delete.
    ''' </summary>
    Private Sub daldelorProgram__Delete(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.DeleteEventArg) Handles Me._Delete
        'itt kell gondoskodni arról, hogy a törlés előtt be lehessen-e fejezni a folyamatot, és persze a törlésről.
        If MsgBox(Globals.GetMessage(14), MsgBoxStyle.YesNo Or MsgBoxStyle.Question Or MsgBoxStyle.DefaultButton2, "Törlés") = MsgBoxResult.No Then
            e.Cancel = True
        End If
    End Sub

#End Region

#Region " Event handlers "

    ''' <summary>
    ''' The Validated handlers only clear markers and never set them. Unlike Save, this one counts
    ''' matching names across all catalogs, so the marker stays set while any active program has
    ''' this name.
    ''' </summary>
    Private Sub c_prog_Name_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles c_prog_Name.Validated
        If (Not c_prog_Name.Text = "") And (Globals.ExecuteScalar("SELECT COUNT(*) FROM istProgram WHERE prog_SysActive = 1 AND prog_Name = '" & _
            c_prog_Name.Text.Replace("'", "''") & "'", Nothing, False) = 0) Then

            ErrorProvider.SetError(c_prog_Name, "")
        End If
    End Sub

    Private Sub c_prog_Code_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles c_prog_Code.Validated
        If (Not c_prog_Code.Text = "") And (Globals.ExecuteScalar("SELECT COUNT(*) FROM istProgram WHERE prog_SysActive = 1 AND prog_Code = '" & _
            c_prog_Code.Text.Replace("'", "''") & "'", Nothing, False) = 0) Then
            ErrorProvider.SetError(c_prog_Code, "")
        End If
    End Sub

    Private Sub n_prog_progtype_UniId_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles n_prog_progtype_UniId.Validated
        If (Not n_prog_progtype_UniId.SelectedValue = 0) And (Not n_prog_progtype_UniId.SelectedIndex = -1) Then
            ErrorProvider.SetError(n_prog_progtype_UniId, "")
        End If
    End Sub

    Private Sub n_prog_catalog_UniId_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles n_prog_catalog_UniId.Validated
        If (Not n_prog_catalog_UniId.SelectedValue = -1) And (Not n_prog_catalog_UniId.SelectedIndex = -1) Then
            ErrorProvider.SetError(n_prog_catalog_UniId, "")
        End If
    End Sub

    ''' <summary>
    ''' Opens the services form on the current parent row through the MDI parent's `FormBirth`, with
    ''' the program name added to the title.
    ''' </summary>
    Private Sub ProgramServiceBTN_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ProgramServiceBTN.Click

        Dim ProgramService As New daldelorProgramService(CType(ParentTableCM.Current, DataRowView))
        ProgramService.Text = "Szolgáltatások és árak - " & Me.c_prog_Name.Text
        CObj(MdiParent).FormBirth(ProgramService, Me)
    End Sub


#End Region

#Region " Treeview "

    ''' <summary>
    ''' Builds one top-level node per catalog and one child node per program, with each node's Tag
    ''' holding its id. `BeginUpdate`/`EndUpdate` suppress repainting while nodes are rebuilt.
    ''' </summary>
    Private Sub FillProgramTree()
        ProgramTree.BeginUpdate()
        ProgramTree.Nodes.Clear()

        Dim ActualNode As TreeNode
        Dim ActualView As DataView
        Dim ActualRow As DataRowView

        Dim SubNode As TreeNode
        Dim SubView As DataView
        Dim SubRow As DataRowView

        Dim FilterProgramTree As String = ""
        ' From a reservation, only catalog 0 gets a node. The -1 placeholder is always excluded.
        If _isOpenedFromReservation Then FilterProgramTree = "catalog_UniId=0 AND "

        ActualView = New DataView(ProgramDS.istCatalog, FilterProgramTree & "catalog_UniId<>-1", "catalog_Name" _
            , DataViewRowState.CurrentRows Or DataViewRowState.ModifiedCurrent)
        For Each ActualRow In ActualView

            ' Catalog 0 is labelled "Egyéni" instead of its stored name.
            ActualNode = New TreeNode(CStr(IIf(ActualRow("catalog_UniId") = 0, "Egyéni", ActualRow("catalog_Name"))))
            ActualNode.Tag = ActualRow("catalog_UniId")

            ' Child programs follow the Active radio button: only active programs when it is
            ' checked, otherwise only inactive ones.
            SubView = New DataView(ProgramDS.istProgram, "prog_Active = " & IIf(Me.Active.Checked, "1", "0") & " AND prog_catalog_UniId = " & _
                ActualRow("catalog_UniId").ToString, "prog_Name", DataViewRowState.CurrentRows Or DataViewRowState.ModifiedCurrent)
            For Each SubRow In SubView
                SubNode = New TreeNode(CStr(SubRow("prog_Name")))
                SubNode.Tag = SubRow("prog_UniId")
                ActualNode.Nodes.Add(SubNode)
            Next

            ProgramTree.Nodes.Add(ActualNode)
        Next
        
        ProgramTree.EndUpdate()
    End Sub

    ''' <summary>
    ''' The code is read before `EndCurrentEdit` so the row can be found again later. Clearing the
    ''' filter keeps the row in the view even if its active flag was just changed.
    ''' </summary>
    Private Sub daldelorProgram__BeforeSaveing(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.SaveEventArg) Handles Me._BeforeSaveing
        ProgCode = CStr(ParentTableCM.Current("prog_Code"))
        ParentTableCM.EndCurrentEdit()
        ParentView.RowFilter = ""
    End Sub

    Private Sub daldelorProgram__Saveing(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.SaveEventArg) Handles Me._Saveing
        ' Takes the first row whose code matches `ProgCode`; an empty result throws. Its
        ' `prog_UniId` becomes the parent id for new country links.
        Dim ActualRow As ProgramDS.istProgramRow = CType(ProgramDS.istProgram.Select("prog_Code = '" & ProgCode.Replace("'", "''") & "'")(0), ProgramDS.istProgramRow)
        Dim i As Int16
        For i = 0 To CType(ProgramDS.istProgramCountry.Rows.Count - 1, Int16)
            ' Only Added country rows get the parent id. Modified and deleted rows already carry
            ' theirs.
            If ProgramDS.istProgramCountry.Rows(i).RowState = DataRowState.Added Then
                ProgramDS.istProgramCountry.Rows(i).BeginEdit()
                ProgramDS.istProgramCountry.Rows(i)("progcountry_prog_UniId") = ActualRow.prog_UniId
                ProgramDS.istProgramCountry.Rows(i).EndEdit()
            End If

        Next

        ' All three adapter commands join the save's transaction, so country changes commit or
        ' roll back together with the program.
        ProgramCountryDA.InsertCommand.Transaction = e.Transaction
        ProgramCountryDA.UpdateCommand.Transaction = e.Transaction
        ProgramCountryDA.DeleteCommand.Transaction = e.Transaction
        ProgramCountryDA.Update(ProgramDS.istProgramCountry)

    End Sub

    Private Sub daldelorProgram__Saved(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.SaveEventArg) Handles Me._Saved
        Dim ActualRow As ProgramDS.istProgramRow = CType(ProgramDS.istProgram.Select("prog_Code = '" & ProgCode.Replace("'", "''") & "'")(0), ProgramDS.istProgramRow)

        ' The filter is reset to the saved row's active flag so the just-saved program stays
        ' visible.
        If ActualRow.prog_Active Then
            ParentTableFilter = "prog_Active = 1" & filterProgram
            ParentView.RowFilter = ParentTableFilter
        Else
            ParentTableFilter = "prog_Active = 0" & filterProgram
            ParentView.RowFilter = ParentTableFilter
        End If

        If CBool(ParentTableCM.Current("prog_Active")) Then
            Active.Checked = True
        Else
            ' The inactive branch calls `Active_CheckedChanged` directly so the tree and filter
            ' are rebuilt for inactive programs.
            Inactive.Checked = True
            Active_CheckedChanged(Nothing, Nothing)
        End If

        ID = ActualRow.prog_UniId

        ' The tree is rebuilt after `ID` is set, so `SelectActualTreeNode` can highlight the saved
        ' program.
        FillProgramTree()
        SelectActualTreeNode()

        SetControlsStateOnPersonal()

        SetProgramOnReservation()

    End Sub

    Private Sub daldelorProgram__Deleted(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.DeleteEventArg) Handles Me._Deleted
        FillProgramTree()
        SelectActualTreeNode()
    End Sub

    Private Sub daldelorProgram_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The initial filter follows the Active radio button, plus the reservation restriction
        ' when it applies.
        ParentView.RowFilter = "prog_Active = " & IIf(Active.Checked, "1", "0") & _
                                 IIf(filterProgram <> "", filterProgram, "")
        FillProgramTree()
        SelectActualTreeNode()
        SetControlsStateOnPersonal()

        If _isOpenedFromReservation Then
            ' From a reservation, the position logic runs once at load when both sides have a
            ' current row. This fills the reservation's program id and refreshes service and
            ' comment before the user moves.
            If Not IsNothing(_reservationCM) AndAlso Not _reservationCM.Current Is Nothing _
                AndAlso _
                ParentTableCM.Position > -1 AndAlso Not ParentTableCM.Current Is Nothing Then
                daldelorProgram__PositonChanged()
            End If
        End If

    End Sub

    Private Sub ProgramTree_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles ProgramTree.AfterSelect
        ' Only user clicks or keys on a program node change `ID`. Catalog nodes and the
        ' programmatic selection in `SelectActualTreeNode` leave `ID` alone, but the refresh below
        ' runs for every selection.
        If (e.Action = TreeViewAction.ByKeyboard Or e.Action = TreeViewAction.ByMouse) And Not e.Node.Parent Is Nothing Then
            ID = CInt(e.Node.Tag)
        End If

        SetProgServiceAndProgComment()
        SetControlsStateOnPersonal()
    End Sub

    ''' <summary>
    ''' Walks only the program level and stops at the first match. If the current program is not in
    ''' the tree, for example because it is filtered out, the selection is left unchanged.
    ''' </summary>
    Private Sub SelectActualTreeNode()
        Dim ActualNode As TreeNode
        Dim SubNode As TreeNode
        For Each ActualNode In ProgramTree.Nodes
            For Each SubNode In ActualNode.Nodes
                ' Tag holds the id while the right side is its string form. The comparison relies
                ' on late-bound equality between the two.
                If SubNode.Tag = ParentTableCM.Current.Item("prog_UniId").ToString Then
                    SubNode.EnsureVisible()
                    ProgramTree.SelectedNode = SubNode
                    Exit Sub
                End If
            Next
        Next
    End Sub

    Private Sub daldelorProgram__Cancel() Handles Me._Cancel
        SelectActualTreeNode()
    End Sub

    Private Sub daldelorProgram__Step() Handles Me._Step
        SelectActualTreeNode()
    End Sub

    Private Sub ProgramTree_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ProgramTree.DoubleClick
        ' Only a program node opens services on double-click, and only when the button itself is
        ' enabled.
        If ProgramServiceBTN.Enabled AndAlso Not IsNothing(ProgramTree.SelectedNode) AndAlso Not IsNothing(ProgramTree.SelectedNode.Parent) Then
            ProgramServiceBTN_Click(Me, Nothing)
        End If
    End Sub

#End Region

    Private Sub n_prog_catalog_UniId_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles n_prog_catalog_UniId.SelectedValueChanged
        ' In View and New_REC only, choosing a catalog copies its B2B and B2C flags into the
        ' checkboxes. Picking the -1 placeholder clears both, since its flags are false.
        If Not IsNothing(n_prog_catalog_UniId.SelectedValue) And (FormState = CaltaVik.Enums.FormStates.View Or FormState = CaltaVik.Enums.FormStates.New_REC) Then
            Dim ActualRow As DataRow = ProgramDS.istCatalog.Select("catalog_UniId = " & n_prog_catalog_UniId.SelectedValue.ToString)(0)
            prog_B2B.Checked = CBool(ActualRow("catalog_B2B"))
            prog_B2C.Checked = CBool(ActualRow("catalog_B2C"))

        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the tree and parent filter for the chosen active state, then moves to the first
    ''' program in the view. The main form's Modify command is disabled when the view is empty.
    ''' </summary>
    Private Sub Active_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Active.CheckedChanged
        Dim FiltProg As String = CStr(IIf(filterProgram <> "", filterProgram, ""))

        FillProgramTree()

        If Active.Checked Then
            ParentView.RowFilter = "prog_Active = 1" & FiltProg
            ParentTableFilter = ParentView.RowFilter
        Else
            ParentView.RowFilter = "prog_Active = 0" & FiltProg
            ParentTableFilter = ParentView.RowFilter

        End If

        If ParentView.Count > 0 Then
            ID = CInt(ParentView(0)("prog_UniId"))
            SelectActualTreeNode()
        End If

        If MdiParent IsNot Nothing Then
            If ParentView.Count = 0 Then
                CType(MdiParent, MainForm).Modify_Command.Enabled = False
            Else
                CType(MdiParent, MainForm).Modify_Command.Enabled = True
            End If
        End If
    End Sub

    Private Sub NextNumber_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NextNumber.Click
        ' Takes the code of the program with the highest `prog_UniId`, with no `prog_SysActive`
        ' condition, so deleted programs count too.
        Dim NewNumber As String = CType(Globals.ExecuteScalar("SELECT TOP 1 prog_Code FROM istProgram ORDER BY prog_UniId DESC", Nothing, False), String)
        If NewNumber Is Nothing Then
            c_prog_Code.Text = "00001"
        ElseIf IsNumeric(NewNumber) Then
            NewNumber = CStr(CInt(NewNumber) + 1)
            Dim i As Int16
            ' Pads to five digits: "00041" becomes 42, the loop runs for 0 To 2, and "00042"
            ' results. A five-digit result such as "12346" gives 0 To -1, so no zeros are added.
            For i = 0 To CType(4 - NewNumber.Length, Int16)
                NewNumber = "0" & NewNumber
            Next
            c_prog_Code.Text = NewNumber
        Else
            MsgBox(Globals.GetMessage(439), MsgBoxStyle.Exclamation, "Program")
        End If
    End Sub

    Private Sub ProgCountry_AddNewBTN_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ProgCountry_AddNewBTN.Click
        ' Refuses a country already present in the loaded country table. The name column is set as
        ' well so the grid shows it without a reload.
        If ProgramDS.istProgramCountry.Select("progcountry_country_UniId = " & n_progcountry_country_UniId.SelectedValue.ToString).Length = 0 Then
            ProgCountryCM.AddNew()
            ProgCountryCM.Current("progcountry_country_UniId") = n_progcountry_country_UniId.SelectedValue
            ProgCountryCM.Current("country_NameHun") = n_progcountry_country_UniId.Text
            ProgCountryCM.EndCurrentEdit()
        Else
            MsgBox("Az kiválasztott ország már szerepel a listán.", MsgBoxStyle.Exclamation, "Program")
        End If
    End Sub

    Private Sub ProgCountry_DeleteBTN_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ProgCountry_DeleteBTN.Click
        If ProgCountryCM.Count > 0 Then
            ' Only marks the row. It leaves the database when `_Saveing` runs the adapter update.
            ProgCountryCM.Current.Delete()
        End If
    End Sub

    ''' <summary>
    ''' Rereads `prog_Service` and `prog_Comment` from the database for the current program.
    ''' `AcceptChanges` stops the refreshed values from counting as unsaved edits.
    ''' </summary>
    Private Sub SetProgServiceAndProgComment()
        If Me.ParentTableCM.Count > 0 Then
            Dim statement As String = "SELECT prog_Service, prog_Comment FROM istProgram WHERE prog_Sysactive=1 AND prog_UniId=@prog_UniId"
            statement = statement.Replace("@prog_UniId", CType(ParentTableCM.Current, DataRowView)("prog_UniId").ToString)
            Dim dt As DataTable = Globals.ExecuteReader(statement, Connection, Nothing, False, Nothing, -1)
            If dt.Rows.Count > 0 Then
                CType(ParentTableCM.Current, DataRowView).BeginEdit()
                CType(ParentTableCM.Current, DataRowView)("prog_Service") = dt.Rows(0)("prog_Service")
                CType(ParentTableCM.Current, DataRowView)("prog_Comment") = dt.Rows(0)("prog_Comment")
                CType(ParentTableCM.Current, DataRowView).EndEdit()
                CType(ParentTableCM.Current, DataRowView).Row.AcceptChanges()
            End If
        End If

    End Sub

    ''' <summary>
    ''' New records opened from a reservation keep the catalog list disabled. In View, services open
    ''' only for programs whose catalog id is above 0, so catalog 0 and the placeholder are
    ''' excluded.
    ''' </summary>
    Private Sub SetControlsStateOnPersonal()
        If FormState = CaltaVik.Enums.FormStates.New_REC OrElse FormState = CaltaVik.Enums.FormStates.New_REC_WDATA Then
            n_prog_catalog_UniId.Enabled = Not _isOpenedFromReservation
        End If

        If FormState = CaltaVik.Enums.FormStates.View Then
            If ParentTableCM.Count > 0 Then
                ProgramServiceBTN.Enabled = CType(ParentTableCM.Current, DataRowView)("prog_catalog_UniId") > 0
            ElseIf ParentTableCM.Count = 0 Then
                ProgramServiceBTN.Enabled = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' This is how a reservation receives its choice: the current program's id is written into the
    ''' reservation row's `res_program_UniId`.
    ''' </summary>
    Private Sub SetProgramOnReservation()
        If _isOpenedFromReservation AndAlso Not IsNothing(_reservationCM) AndAlso Not _reservationCM.Current Is Nothing _
                AndAlso Not ParentTableCM.Current Is Nothing Then
            CType(_reservationCM.Current, DataRowView)("res_program_UniId") = CType(ParentTableCM.Current, DataRowView)("prog_UniId")
        End If
    End Sub

    Private Sub daldelorProgram__AddNew() Handles Me._AddNew
        If Not _isOpenedFromReservation Then
            ' Starts a new program on the -1 placeholder, so a catalog must be chosen before Save
            ' passes. The record holds it too, so that the list bound to it keeps showing it.
            ParentTableCM.Current("prog_catalog_UniId") = -1
            n_prog_catalog_UniId.SelectedValue = -1
        End If
        
    End Sub

    ''' <summary>
    ''' Every move of the parent record refreshes service and comment and, from a reservation,
    ''' updates the reservation's program id.
    ''' </summary>
    Private Sub daldelorProgram__PositonChanged() Handles Me._PositonChanged
        SetProgServiceAndProgComment()
        SetProgramOnReservation()
    End Sub

    ''' <summary>
    ''' Accepts only .jpg files and stores just the chosen file path in `progpic_Url`.
    ''' </summary>
    Private Sub ProgPic_AddNewBTN_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AccomPic_AddNewBTN.Click
        Dim ofd As New OpenFileDialog
        ofd.Filter = "jpeg fájlok (*.jpg)|*.jpg"
        If ofd.ShowDialog() = DialogResult.OK Then
            progPicCM.AddNew()
            progPicCM.Current("progpic_Url") = ofd.FileName
            progPicCM.EndCurrentEdit()
        End If
    End Sub

    Private Sub ProgPic_DeleteBTN_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AccomPic_DeleteBTN.Click
        ' Marks the current picture row deleted; it does nothing when the list is empty.
        If progPicCM.Count > 0 Then
            progPicCM.Current.Delete()
        End If
    End Sub

End Class
