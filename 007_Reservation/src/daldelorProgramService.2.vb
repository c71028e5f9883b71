' Drives an edit form for the services of one program. At initialization it loads lookup lists and
' binds the service and price adapters to the program's row, then it reacts to the base form's
' add, modify, delete, cancel and save events. The save handler checks every rule before
' cancelling, so all failing fields are flagged at once. Save and delete both ask whether to apply
' the change to every active service sharing the same progserv_MID, and pass the answer as
' @updateAll or @deleteAll. The service tree is rebuilt after each save or delete, and cancelling
' returns to the last non-empty tree selection.
Imports CaltaVik.Globals
Imports C1.Win.C1List

Partial Public Class daldelorProgramService
    Inherits CaltaVik.DataForm

#Region " Windows Formmal kapcsolatos műveletek "

#Region " Member variables "

    ''' <summary>
    ''' The main window's reservation year types (daldelorMain.ReservationYearType), by the codes
    ''' its year setting stores.
    ''' </summary>
    Private Class isMDIContainer
        ''' <summary>
        ''' The Select Case in the initializer compares the main window's ReservationYearType
        ''' against these members, so only the integer codes 1 to 5 have to match the stored
        ''' setting.
        ''' </summary>
        Public Enum enumYearType
            Aktuális = 1
            Minden = 2
            Készlet = 3
            Egyévesek = 4
            Statisztikai = 5
        End Enum
    End Class

    ''' <summary>
    ''' The setter ignores Nothing, so this keeps the last real tree selection even when the tree
    ''' briefly has none; the cancel handler relies on it to restore the user's place.
    ''' </summary>
    Private Property SelectedNode() As TreeNode
        Get
            Return _SelectedNode
        End Get
        Set(ByVal Value As TreeNode)
            If Not Value Is Nothing Then
                _SelectedNode = Value
            End If
        End Set
    End Property
#End Region

#Region " DataForm események "

    ''' <summary>
    ''' Runs once when the base form initializes, before Load builds the tree, and prepares every
    ''' lookup list and adapter parameter that later handlers read.
    ''' </summary>
    Private Sub daldelorProgramService__InitializeDataForm() Handles Me._InitializeDataForm

        SetNaviButtons(False, True, True, True, False, False, True)

        ' Service types are narrowed to those linked to the program's type through
        ' istProgramServiceType, with the program type id joined straight into the SQL text.
        AddAssistantView("SELECT istServiceType.* FROM istServiceType, istProgramServiceType WHERE servtype_SysActive = 1 AND progservtype_servtype_UniId = servtype_UniId AND progservtype_progtype_UniId = " & ProgramRow("prog_progtype_UniId").ToString & " ORDER BY servtype_Name DESC", ProgramServiceDS.istServiceType, 0, 1, "--- Üres ---", 0, 0, 0, 0, 0, 0, 0, 0, 0, "")
        ' FullName shows the realize service name, with its comment appended in parentheses only
        ' when the comment is neither NULL nor empty.
        AddAssistantView("SELECT realserv_TechId, realserv_Name, realserv_Margin, pretence_Package, vat_Multiply, FullName=CASE WHEN istRealizeService.realserv_Comment IS NULL THEN istRealizeService.realserv_Name WHEN istRealizeService.realserv_Comment = '' THEN istRealizeService.realserv_Name ELSE istRealizeService.realserv_Name+' ('+istRealizeService.realserv_Comment+')' END FROM istRealizeService, istPretence, istVat WHERE realserv_vat_TechId = vat_TechId AND vat_SysActive = 1 AND realserv_pretence_TechId = pretence_TechId AND pretence_SysActive = 1 AND realserv_SysActive = 1 AND realserv_Active = 1 AND realserv_service = 1 ORDER BY realserv_Name", ProgramServiceDS.istRealizeService, 0, "--- Üres ---", 0, 0, 0, "--- Üres ---")
        AddAssistantView("SELECT supply_UniId, supply_NameHun FROM istSupply WHERE supply_SysActive = 1 ORDER BY supply_NameHun", ProgramServiceDS.istSupply, 0, "--- Üres ---")
        AddAssistantView("SELECT curr_UniId, curr_Name FROM istCurrency WHERE curr_SysActive = 1 ORDER BY curr_Name", ProgramServiceDS.istCurrency, "--- Üres ---", -1)
        AddAssistantView("SELECT unittype_UniId, unittype_Name FROM istUnitType WHERE unittype_SysActive = 1 ORDER BY unittype_Name", ProgramServiceDS.istUnitType, 0, "--- Üres ---", 0)
        AddAssistantView("SELECT servrule_UniId, servrule_Name, servrule_Day, servrule_WeekDays, servrule_servruletype_UniId, servrule_Age FROM istServiceRule WHERE servrule_SysActive = 1 ORDER BY servrule_Name", ProgramServiceDS.istServiceRule, 0, "--- Üres ---", 0, 0, 0, 0)
        AddAssistantView("SELECT brokzonename_UniId, brokzonename_Name FROM istBrokerageZoneName WHERE brokzonename_SysActive = 1 ORDER BY brokzonename_Name", ProgramServiceDS.istBrokerageZoneName, "--- Üres ---", 1)
        AddAssistantView("SELECT transdirection_UniId, transdirection_Name FROM istTransportDirection WHERE transdirection_SysActive = 1", ProgramServiceDS.istTransportDirection, "--- Üres ---", 1)
        AddAssistantView("SELECT transgroup_UniId, transgroup_Name FROM istTransportGroup WHERE transgroup_SysActive = 1 ORDER BY transgroup_Name", ProgramServiceDS.istTransportGroup, "--- Üres ---", 1)
        AddAssistantView("SELECT headcount_UniId, headcount_Name FROM istHeadCount WHERE headcount_SysActive = 1 AND headcount_program_UniId = " & ProgramRow("prog_UniId").ToString & " ORDER BY headcount_Name", ProgramServiceDS.istHeadcount, "--- Üres ---", 1)
        ' The room type lookup gets an empty query here, and the add-new handler clears and
        ' repeats this same call for each new record.
        AddAssistantView("", ProgramServiceDS.istRoomType, "--- Üres ---", 1)
        ' Both the select and insert commands take the current program's id, so only its services
        ' load and any inserted service is attached to it.
        ProgramServiceDA.SelectCommand.Parameters("@progserv_prog_UniId").Value = ProgramRow("prog_UniId")
        ProgramServiceDA.InsertCommand.Parameters("@progserv_prog_UniId").Value = ProgramRow("prog_UniId")
        ' Price rows are loaded as children of the current service, joined on progserv_UniId =
        ' servprice_progserv_UniId.
        AddChildDataSource(ProgramServiceDS.istServicePrice, Me.ServicePriceDA, "progserv_UniId", "servprice_progserv_UniId", False)
        SetParentDataSource(ProgramServiceDA, "progserv_Name", "progserv_prog_UniId = " & ProgramRow("prog_UniId").ToString)

        Dim i As Integer

        ' The group list starts with value 0 shown as "X", followed by letters; for example i = 65
        ' gives {1, "A"} and i = 78 gives {14, "N"}, so 15 rows in all.
        ProgramServiceDS.istGroup.Rows.Add(New Object() {0, "X"c})
        For i = 65 To 78  'A-N
            ProgramServiceDS.istGroup.Rows.Add(New Object() {i - 64, Chr(i)})
        Next
        ' AcceptChanges marks these generated rows as unchanged, so they are not treated as
        ' pending inserts.
        ProgramServiceDS.istGroup.AcceptChanges()

        ' The non-group list holds the numbers 0 to 13, each with its own text as the display
        ' value.
        For i = 0 To 13
            ProgramServiceDS.istNonGroup.Rows.Add(New Object() {i, i.ToString})
        Next
        ProgramServiceDS.istNonGroup.AcceptChanges()

        'Ár dátum szerinti szűrése
        Select Case MdiParent.ReservationYearType
            ' "All" uses filter type 0, and both dates are only placeholders.
            Case isMDIContainer.enumYearType.Minden
                ServicePriceDA.SelectCommand.Parameters("@DateFilterType").Value = 0
                ServicePriceDA.SelectCommand.Parameters("@DateFrom").Value = "01/01/1900"
                ServicePriceDA.SelectCommand.Parameters("@DateTo").Value = "01/01/1900"
            ' The current-year type filters with type 1 from today; the end date stays a
            ' placeholder.
            Case isMDIContainer.enumYearType.Aktuális
                ServicePriceDA.SelectCommand.Parameters("@DateFilterType").Value = 1
                ServicePriceDA.SelectCommand.Parameters("@DateFrom").Value = Now.Date
                ServicePriceDA.SelectCommand.Parameters("@DateTo").Value = "01/01/1900"
            Case isMDIContainer.enumYearType.Egyévesek
                ServicePriceDA.SelectCommand.Parameters("@DateFilterType").Value = 1
                ServicePriceDA.SelectCommand.Parameters("@DateFrom").Value = CDate(MdiParent.ReservationFrom)
                ServicePriceDA.SelectCommand.Parameters("@DateTo").Value = "01/01/1900"
            ' Type 2 filters on a closed range taken from the main window's reservation from and
            ' to values.
            Case isMDIContainer.enumYearType.Készlet
                ServicePriceDA.SelectCommand.Parameters("@DateFilterType").Value = 2
                ServicePriceDA.SelectCommand.Parameters("@DateFrom").Value = CDate(MdiParent.ReservationFrom)
                ServicePriceDA.SelectCommand.Parameters("@DateTo").Value = CDate(MdiParent.ReservationTo)
            ' The statistical type builds a whole calendar year as month/day/year strings, 01/01/Y
            ' to 12/31/Y, where Y is the main window's reservation year. If no case matches, the
            ' price parameters are left unchanged.
            Case isMDIContainer.enumYearType.Statisztikai
                ServicePriceDA.SelectCommand.Parameters("@DateFilterType").Value = 2
                ServicePriceDA.SelectCommand.Parameters("@DateFrom").Value = _
                    "01/01/" & MdiParent.ReservationYear
                ServicePriceDA.SelectCommand.Parameters("@DateTo").Value = _
                                    "12/31/" & MdiParent.ReservationYear
        End Select
    End Sub

    Private Sub daldelorProgramService_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Keeps the price view's CurrencyManager so other handlers can follow the current price
        ' row.
        ServicePriceCM = CType(Me.BindingContext(Me.ServicePriceView), CurrencyManager)
        FillServiceTree()
        ' The node chosen after filling the tree is also stored in SelectedNode, which gives
        ' cancel a place to return to from the start.
        Me.ServiceTree.SelectedNode = SelectActualNode(Me.ServiceTree)
        SelectedNode = Me.ServiceTree.SelectedNode
    End Sub

    Private Sub progserv_Required_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles progserv_Required.CheckedChanged
        ' Only acts while editing; in the base state the checkbox just shows the loaded value and
        ' must not rewrite the row.
        If Me.FormState <> CaltaVik.Enums.FormStates.Alap Then
            If Me.progserv_Required.Checked Then
                Me.progserv_NonGroup.Enabled = False
                Me.progserv_Group.Enabled = False
                ' A required service is forced to "X" for both group fields, in the controls and
                ' in the bound row, and both combos are locked; unchecking only unlocks them and
                ' does not restore earlier values.
                Me.progserv_NonGroup.SelectedValue = "X"
                Me.progserv_Group.SelectedValue = "X"
                Me.ParentTableCM.Current("progserv_nonGroup") = "X"
                Me.ParentTableCM.Current("progserv_Group") = "X"
            Else
                Me.progserv_NonGroup.Enabled = True
                Me.progserv_Group.Enabled = True
            End If
        End If
    End Sub

    Private Sub daldelorProgramService__AddNew() Handles Me._AddNew
        ' A new service inherits the B2B and B2C flags only where the program has them set, and is
        ' tied to the program through progserv_prog_UniId.
        If CType(ProgramRow("prog_B2B"), Boolean) Then Me.ParentTableCM.Current.Item("progserv_B2B") = 1
        If CType(ProgramRow("prog_B2C"), Boolean) Then Me.ParentTableCM.Current.Item("progserv_B2C") = 1
        Me.ParentTableCM.Current.Item("progserv_prog_UniId") = ProgramRow("prog_UniId")

        ' Clears the room type rows and reloads the empty-query lookup so a new record starts
        ' without room types left from the previous record.
        Me.ProgramServiceDS.istRoomType.Rows.Clear()
        AddAssistantView("", ProgramServiceDS.istRoomType, "--- Üres ---", 1)
        Me.ParentTableCM.Refresh()
        ' Calls the service type change handler with Nothing arguments so fields that depend on
        ' the service type are reset for the new row.
        Call n_progserv_ServType_UniId_SelectedValueChanged(Nothing, Nothing)
        Me.c_accom_Code.Text = ""
        SetProgserv_RealizeService_TechId()
    End Sub

    Private Sub daldelorProgramService__Modify() Handles Me._Modify
        ' If the realize service combo has no selection, the field is set to 0 and flagged, so the
        ' save check on 0 keeps failing until a value is chosen.
        If Me.n_progserv_RealizeService_TechId.SelectedIndex = -1 Then
            Me.ProgramService_TabControl.SelectedTab = Me.ProgramService_TabPage
            Me.ErrorProvider.SetError(Me.n_progserv_RealizeService_TechId, GetMessage(135))
            Me.ParentTableCM.Current.Item("progserv_RealizeService_TechId") = 0
            Me.ParentTableCM.Refresh()
        End If
    End Sub

    Private Sub daldelorProgramService__Delete(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.DeleteEventArg) Handles Me._Delete
        ' Deletion is refused while any active reservation detail still points to this service
        ' through an active reservation whose status is not 6.
        If ExecuteScalar("SELECT COUNT(*) FROM istReservation, istReservationDetail WHERE res_SysActive = 1 AND resdet_SysActive = 1 AND resdet_res_TechId = res_TechId AND res_resstat_UniId <> 6 AND resdet_progserv_UniId = " & Me.ParentTableCM.Current("progserv_UniId").ToString, Nothing, False) > 0 Then
            MsgBox(GetMessage(511), MsgBoxStyle.Exclamation, Me.Text)
            e.Cancel = True
        Else
            ' The default deletes the whole group; AndAlso means the question is asked only when
            ' more than one active service shares this progserv_MID, and answering No limits the
            ' delete to this record.
            Me.ProgramServiceDA.DeleteCommand.Parameters("@deleteAll").Value = 1
            If CType(ExecuteScalar("SELECT COUNT(*) FROM istProgramService WHERE progserv_SysActive=1 AND progserv_MID=" & CInt(Me.ParentTableCM.Current("progserv_MID")).ToString, Connection, False), Integer) > 1 _
            AndAlso _
                MsgBox("Minden szolgáltatást töröljünk a csoportból?", MsgBoxStyle.Exclamation Or MsgBoxStyle.YesNo, _
                       "Figyelem! Vissza nem vonható művelet.") = MsgBoxResult.No Then
                Me.ProgramServiceDA.DeleteCommand.Parameters("@deleteAll").Value = 0
            End If
            ' The confirmation text comes from message 174, with #SERVICE# replaced by the quoted
            ' service name.
            e.ConfirmMessage = GetMessage(174).Replace("#SERVICE#", "'" + Me.ParentTableCM.Current.Item("progserv_Name") + "'")
        End If
    End Sub

    Private Sub daldelorProgramService__Deleted(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.DeleteEventArg) Handles Me._Deleted
        FillServiceTree()
        ' Selection is attempted only when the rebuilt tree has nodes, because the last service
        ' may just have been deleted.
        If Me.ServiceTree.GetNodeCount(False) > 0 Then
            Me.ServiceTree.SelectedNode = SelectActualNode(Me.ServiceTree)
        End If
    End Sub

    Private Sub daldelorProgramService__Canceled() Handles Me._Canceled
        ' Clears the error marks that validation may have set on these controls, then returns the
        ' tree to the remembered node.
        Call Me.ErrorProvider.SetError(Me.n_progserv_ServType_UniId, "")
        Call Me.ErrorProvider.SetError(Me.c_progserv_Name, "")
        Call Me.ErrorProvider.SetError(Me.n_progserv_RealizeService_TechId, "")
        Call Me.ErrorProvider.SetError(Me.c_client_Name, "")
        Call Me.ErrorProvider.SetError(Me.c_accom_Name, "")
        Call Me.ErrorProvider.SetError(Me.n_progserv_transgroup_UniId, "")
        Call Me.ErrorProvider.SetError(Me.n_progserv_transdirection_UniId, "")
        If Not (Me.SelectedNode Is Nothing) Then
            Me.ServiceTree.SelectedNode = Me.SelectedNode
        End If
    End Sub

    Private Sub daldelorProgramService__Save(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.SaveEventArg) Handles Me._Save
        ' Each check only sets e.Cancel and an error mark without returning, so every broken rule
        ' is shown together before the Exit Sub below.
        If Me.ParentTableCM.Current.Item("progserv_Name") = "" Then
            e.Cancel = True
            Call Me.ErrorProvider.SetError(Me.c_progserv_Name, GetMessage(136))
        End If
        If Me.ParentTableCM.Current.Item("progserv_RealizeService_TechId") = 0 Then
            e.Cancel = True
            ErrorProvider.SetError(Me.n_progserv_RealizeService_TechId, GetMessage(135))
        End If
        ' A service type id of 0 means none is chosen; the detailed checks run only after a type
        ' is known.
        If Me.ServTypeRow.servtype_UniId = 0 Then
            e.Cancel = True
            Call Me.ErrorProvider.SetError(Me.n_progserv_ServType_UniId, GetMessage(137))
        Else
            ' Egyedi ellenőrzések
            If Me.ServTypeRow.servtype_UniId = 6 Then
                ' A szállító, a szállás, a szobatípus, az ellátás vagy a közlekedés mezők közül legalább az egyiknek kitöltöttnek kell lennie
                If Me.ParentTableCM.Current("progserv_client_TechId") = 0 And Me.ParentTableCM.Current("progserv_accom_UniId") = 0 And Me.ParentTableCM.Current("progserv_accomroomtype_UniId") = 0 And Me.ParentTableCM.Current("progserv_supply_UniId") = 0 And Me.ParentTableCM.Current("progserv_transgroup_UniId") = 0 Then
                    e.Cancel = True
                    MsgBox("A következő mezők közül legalább az egyik kitöltése kötelező: szállító, szállás, közlekedés.", MsgBoxStyle.Exclamation, Me.Text)
                Else ' Ha van megadva szobatípus, akkor az ellátás kitöltése is kötelező
                    If Me.ParentTableCM.Current("progserv_accomroomtype_UniId") <> 0 And Me.ParentTableCM.Current("progserv_supply_UniId") = 0 Then
                        e.Cancel = True
                        Call Me.ErrorProvider.SetError(Me.n_progserv_supply_UniId, "Kérem adja meg az ellátást.")
                    End If
                End If
            Else
                ' For other types, each flag on the type row makes its matching field mandatory.
                ' `And` evaluates both sides, so the current row's field is always read.
                If Me.ServTypeRow.servtype_Supplier And Me.ParentTableCM.Current("progserv_client_TechId") = 0 Then
                    e.Cancel = True
                    Call Me.ErrorProvider.SetError(Me.c_client_Name, GetMessage(227))
                End If
                If Me.ServTypeRow.servtype_Accomodation And Me.ParentTableCM.Current("progserv_accom_UniId") = 0 Then
                    e.Cancel = True
                    Call Me.ErrorProvider.SetError(Me.c_accom_Name, GetMessage(228))
                End If
                If Me.ServTypeRow.servtype_RoomType And Me.ParentTableCM.Current("progserv_accomroomtype_UniId") = 0 Then
                    e.Cancel = True
                    Call Me.ErrorProvider.SetError(Me.n_progserv_AccomRoomType_UniId, "!")
                End If
                If Me.ServTypeRow.servtype_Supply And Me.ParentTableCM.Current("progserv_supply_UniId") = 0 Then
                    e.Cancel = True
                    Call Me.ErrorProvider.SetError(Me.n_progserv_supply_UniId, "!")
                End If
                If Me.ServTypeRow.servtype_Transport And Me.ParentTableCM.Current("progserv_transgroup_UniId") = 0 Then
                    e.Cancel = True
                    Call Me.ErrorProvider.SetError(Me.n_progserv_transgroup_UniId, "!")
                End If
            End If
        End If
        If e.Cancel Then
            Exit Sub
        End If

        ' When modifying a service that shares progserv_MID with others, answering No updates only
        ' this record and clears its progserv_MID, which detaches it from the group for later
        ' group-wide edits.
        Me.ProgramServiceDA.UpdateCommand.Parameters("@updateAll").Value = 1
        If Me.FormState = CaltaVik.Enums.FormStates.Modositas Then
            If CType(ExecuteScalar("SELECT COUNT(*) FROM istProgramService WHERE progserv_SysActive=1 AND progserv_MID=" & CInt(Me.ParentTableCM.Current("progserv_MID")).ToString, Connection, False), Integer) > 1 _
            AndAlso _
                MsgBox("Minden szolgáltatást módosítsunk ebben a csoportban?", MsgBoxStyle.Exclamation Or MsgBoxStyle.YesNo, _
                       "Figyelem! Vissza nem vonható művelet.") = MsgBoxResult.No Then
                Me.ProgramServiceDA.UpdateCommand.Parameters("@updateAll").Value = 0
                Me.ParentTableCM.Current("progserv_MID") = DBNull.Value
                Me.ParentTableCM.Refresh()
            End If
        End If

        ' Rule combo updates are suspended only once validation has passed; the saved handler
        ' resumes them with EndUpdate.
        n_servprice_servrule_UniId.BeginUpdate()
    End Sub

    Private Sub daldelorProgramService__Saved(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.SaveEventArg) Handles Me._Saved
        ' Rebuilds the tree so renamed or new services appear, then selects the current node only
        ' when the tree has any.
        FillServiceTree()
        If Me.ServiceTree.GetNodeCount(False) > 0 Then
            Me.ServiceTree.SelectedNode = SelectActualNode(Me.ServiceTree)
        End If

        ' Pairs with the BeginUpdate at the end of the save handler.
        n_servprice_servrule_UniId.EndUpdate()
    End Sub

#End Region

#End Region

End Class
