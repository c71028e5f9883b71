' Edits one program service: which accommodation, room type, supplier and board it has, and the
' price rows kept under it. Form-state events turn editing controls on and off. Paste events from
' the client and accommodation browse forms write the chosen record into the current ParentTableCM
' row. FillServiceTree builds a city, accommodation and room-type tree of the program's services,
' and picking a node in it updates ID. The service type combo uses ServTypeRow to decide which
' dependent controls are enabled. It resets their values only when the type really changes: the
' Enter handler stores the old value and the Validated handler compares against it.
Imports CaltaVik
Imports C1.Win.C1Input.C1DateEdit
Imports CaltaVik.Enums
Imports CaltaVik.EI
Imports Finance

Partial Public Class daldelorProgramService
    Inherits DataForm


#Region "Fellépő események"

#Region " Form események "
    ''' <summary>
    ''' Runs on each form state switch. Browse locks every input that can change the service, while
    ''' Modify and AddNew unlock the price buttons and the group options. Copy, PriceModify and
    ''' ProgramSplitting change nothing here.
    ''' </summary>
    Private Sub daldelorProgramService__FormStateChanged(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.FormStateChangedEventArg) Handles Me._FormStateChanged
        Select Case e.FormState
            Case FormStates.Browse
                Globals.OpenCloseInput(Me.ServicePrice_TabPage, False, "INPUT", "CONTROL")
                Me.AddNewBTN.Enabled = False
                Me.ModifyBTN.Enabled = False
                Me.MultipleBTN.Enabled = False
                Me.DeleteBTN.Enabled = False
                Me.AccomodationBTN.Enabled = False
                Me.SupplierBTN.Enabled = False
                Me.AccomodationBTN.Enabled = False
                Me.n_progserv_transgroup_UniId.Enabled = False
                Me.n_progserv_transdirection_UniId.Enabled = False
                Me.n_progserv_AccomRoomType_UniId.Enabled = False
                Me.n_progserv_supply_UniId.Enabled = False
                Me.n_progserv_headcount_UniId.Enabled = False
                Me.progserv_Group.Enabled = False
                Me.progserv_NonGroup.Enabled = False
                Me.ParentTableCM.Refresh()
                ' The multiplier button needs a current service row, so it is enabled only when
                ' the parent position is 0 or higher; -1 means there is no row.
                Me.ServiceMultiplierButton.Enabled = (Me.ParentTableCM.Position > -1)

            Case FormStates.Modify, FormStates.AddNew
                Me.AddNewBTN.Enabled = True

                ' Modify, Multiple and Delete act on an existing price row, so they stay off while
                ' ServicePriceCM is empty; adding is always allowed.
                If Me.ServicePriceCM.Count > 0 Then
                    Me.ModifyBTN.Enabled = True
                    Me.MultipleBTN.Enabled = True
                    Me.DeleteBTN.Enabled = True
                Else
                    Me.ModifyBTN.Enabled = False
                    Me.MultipleBTN.Enabled = False
                    Me.DeleteBTN.Enabled = False
                End If
                ' The group and non-group choices can be edited only for services that are not
                ' marked required.
                If Not Me.progserv_Required.Checked Then
                    Me.progserv_Group.Enabled = True
                    Me.progserv_NonGroup.Enabled = True
                End If

                Me.ProgramService_TabControl.SelectedTab = Me.ProgramService_TabPage

                ' A new record gets no SelectedValueChanged event for its starting service type.
                ' Calling the handler directly loads ServTypeRow and sets the dependent controls
                ' for that type; Nothing is passed because the handler ignores its arguments.
                If Me.FormState = CaltaVik.Enums.FormStates.AddNew Then
                    n_progserv_ServType_UniId_SelectedValueChanged(Nothing, Nothing)
                End If
                Me.c_progserv_Name.Focus()
                ' The multiplier button is switched off while editing, so it is usable only in
                ' Browse.
                Me.ServiceMultiplierButton.Enabled = False

            Case FormStates.Copy
            Case FormStates.PriceModify
            Case FormStates.ProgramSplitting
        End Select
    End Sub

    ''' <summary>
    ''' When the current service changes, the room type list is rebuilt for that service's
    ''' accommodation. BeginUpdate and EndUpdate stop the combo from redrawing while its source
    ''' table is cleared and refilled.
    ''' </summary>
    Private Sub daldelorProgramService__PositonChanged() Handles Me._PositonChanged
        Me.SelectedNode = Me.ServiceTree.SelectedNode
        Me.n_progserv_AccomRoomType_UniId.BeginUpdate()
        Me.ProgramServiceDS.istRoomType.Rows.Clear()
        Me.AddAssistantView("SELECT accomroomtype_UniId, roomtype_Name + ' (' + CAST(accomroomtype_Bed as nvarchar(15)) + '+' + CAST(accomroomtype_ExtraBed as nvarchar(15))+ ') ' + accomroomtype_Attribute AS roomtype_Name, roomtype_Code, accomroomtype_accom_UniId FROM istAccomRoomType, istRoomType WHERE roomtype_SysActive = 1 AND roomtype_UniId = accomroomtype_roomtype_UniId AND accomroomtype_SysActive = 1 AND accomroomtype_accom_UniId = " & Me.ParentTableCM.Current("progserv_accom_UniId").ToString & " ORDER BY roomtype_Name", Me.ProgramServiceDS.istRoomType, 0, "--- Üres ---", "", 0)
        ' Keeps rows for the current accommodation and rows whose accommodation id is 0, so the
        ' combo never shows another accommodation's room types.
        Me.AccomRoomTypeView.RowFilter = "accomroomtype_accom_UniId = 0 OR accomroomtype_accom_UniId = " & Me.ParentTableCM.Current("progserv_accom_UniId").ToString
        Me.n_progserv_AccomRoomType_UniId.EndUpdate()
        Me.ParentTableCM.Refresh()
    End Sub

    Private Sub n_progserv_supply_UniId_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles n_progserv_supply_UniId.Leave
        ' Clears the supply error only once a nonzero supply id has been chosen; a 0 leaves any
        ' existing error in place.
        If Me.ParentTableCM.Current("progserv_supply_UniId") <> 0 Then ErrorProvider.SetError(Me.n_progserv_supply_UniId, "")
    End Sub
#End Region

#Region " Data control események "
    ''' <summary>
    ''' When this form is copied from, its parent view is handed on as the event's UserData.
    ''' </summary>
    Private Sub daldelorProgramService__Copy(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.InsertEventArg) Handles Me._Copy
        e.UserData = Me.ParentView
    End Sub

    ''' <summary>
    ''' Chooses what to do by the name of the form the paste comes from. Client pastes fill the
    ''' supplier fields, and accommodation pastes fill the accommodation fields. Any other sender is
    ''' ignored.
    ''' </summary>
    Private Sub daldelorProgramService__Paste(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.InsertEventArg) Handles Me._Paste
        Select Case Sender.Name
            Case "daldelorClient"
                Me.ParentTableCM.Current()("client_Name") = e.DataRowView("client_Name")
                Me.ParentTableCM.Current()("progserv_client_TechId") = e.DataRowView("client_TechId")
                ErrorProvider.SetError(Me.c_client_Name, "")
                Me.ParentTableCM.Refresh()
            Case "daldelorAccomodation"
                ErrorProvider.SetError(Me.c_accom_Name, "")
                Me.ParentTableCM.Current()("accom_Name") = e.DataRowView("accom_Name")
                Me.ParentTableCM.Current()("accom_Code") = e.DataRowView("accom_Code")
                ' progserv_accom_UniId must be set before the room type query below, because both
                ' the query and the filter read it from the current row.
                Me.ParentTableCM.Current()("progserv_accom_UniId") = e.DataRowView("accom_UniId")
                Me.n_progserv_AccomRoomType_UniId.BeginUpdate()
                Me.ProgramServiceDS.istRoomType.Rows.Clear()
                Me.AddAssistantView("SELECT accomroomtype_UniId, roomtype_Name + ' (' + CAST(accomroomtype_Bed as nvarchar(15)) + '+' + CAST(accomroomtype_ExtraBed as nvarchar(15))+ ') ' + accomroomtype_Attribute AS roomtype_Name, roomtype_Code, accomroomtype_accom_UniId FROM istAccomRoomType, istRoomType WHERE roomtype_SysActive = 1 AND roomtype_UniId = accomroomtype_roomtype_UniId AND accomroomtype_SysActive = 1 AND accomroomtype_accom_UniId = " & Me.ParentTableCM.Current("progserv_accom_UniId").ToString & " ORDER BY roomtype_Name", Me.ProgramServiceDS.istRoomType, 0, "--- Üres ---", "", 0)
                Me.AccomRoomTypeView.RowFilter = "accomroomtype_accom_UniId = 0 OR accomroomtype_accom_UniId = " & Me.ParentTableCM.Current("progserv_accom_UniId").ToString
                Me.n_progserv_AccomRoomType_UniId.EndUpdate()
                Me.ParentTableCM.Refresh()
        End Select
    End Sub

    Private Sub PartnerBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SupplierBTN.Click
        ' A tech id of 0 means no supplier is set yet, so a browse list of suppliers opens with
        ' this form passed to FormBirth. Once a supplier is set, the button shows the partner menu
        ' instead, 18 pixels below its top-left corner.
        If Me.ParentTableCM.Current("progserv_client_TechId") = 0 Then
            Dim Daldelor As daldelorClient = New daldelorClient(ClientType.Supplier, FormTypes.Browse)
            Daldelor.Text = "Szállítók"
            MdiParent.FormBirth(Daldelor, Me)
        Else
            Me.PartnerMenu.ShowContextMenu(Me.SupplierBTN, New Point(0, 18))
        End If
    End Sub

    Private Sub AccomodationBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AccomodationBTN.Click
        ' Opens the accommodation browse form starting at the current accommodation id, which is 0
        ' when none is set.
        Dim Daldelor As daldelorAccomodation = New daldelorAccomodation(Me.ParentTableCM.Current("progserv_accom_UniId"), FormTypes.Browse)
        Daldelor.Text = "Szállások"
        MdiParent.FormBirth(Daldelor, Me)
    End Sub

    'Partner menü pontjai
    Private Sub Insert_Command_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles Insert_Command.Click
        ' The current row only stores the supplier's tech id. The active client's UniId for that
        ' tech id is looked up and converted with CInt, and the client form opens on it.
        Dim Daldelor As daldelorClient = New daldelorClient(CInt(Globals.ExecuteScalar("SELECT client_UniId FROM istClient WHERE client_SysActive = 1 AND client_TechId = " & Me.ParentTableCM.Current("progserv_client_TechId").ToString, Connection, False)), FormTypes.Browse)
        Daldelor.Text = "Szállítók"
        MdiParent.FormBirth(Daldelor, Me)
    End Sub

    ''' <summary>
    ''' Removes the supplier by going back to the empty state that PartnerBTN_Click tests for: tech
    ''' id 0 and an empty name.
    ''' </summary>
    Private Sub Delete_Command_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles Delete_Command.Click
        Me.ParentTableCM.Current("client_Name") = ""
        Me.ParentTableCM.Current("progserv_client_TechId") = 0
        Me.ParentTableCM.Refresh()
    End Sub
#End Region

#End Region

#Region " Egyéb kiegészítések "
    'Program szolgáltatás kiegészítések
    Private Function SelectActualNode(ByVal NodeCollection As Object) As TreeNode
        ' Searches depth-first for the node whose Tag equals ID, going into each child collection
        ' before moving to the next sibling. If nothing matches, the function ends without a
        ' Return, so VB returns Nothing, and the caller checks for that before returning.
        Dim Node As TreeNode
        For Each Node In NodeCollection.Nodes
            If Node.Tag = ID Then
                Return Node
            Else
                If Node.GetNodeCount(False) > 0 Then
                    Dim NewNode As TreeNode = SelectActualNode(Node)
                    If Not IsNothing(NewNode) Then
                        Return NewNode
                    End If
                End If
            End If
        Next
    End Function

    ''' <summary>
    ''' Rebuilds ServiceTree with levels city, accommodation, room type and service. Services
    ''' without a room type go under one "Ellátás" node per accommodation, and services with
    ''' accommodation id 0 are added at the root. FillTree stays True during the build so that
    ''' ServiceTree_AfterSelect ignores selections made while nodes are added.
    ''' </summary>
    Private Sub FillServiceTree()
        Dim CityNode, AccomNode, RoomTypeNode, ServiceNode, ServiceTypeNode As TreeNode
        Dim AccomView As DataView
        Dim ServiceView As DataView

        Me.ServiceTree.BeginUpdate()

        Me.FillTree = True

        Me.ServiceTree.Nodes.Clear()

        ' Only cities and accommodations that have an active service in the current program are
        ' loaded; DISTINCT gives one tree node per city and per accommodation.
        Me.AddAssistantView("SELECT DISTINCT city_UniId, city_Name FROM istAccomodation, istProgramService, istCity WHERE progserv_accom_UniId = accom_UniId AND accom_SysActive = 1 AND progserv_SysActive = 1 AND city_UniId = accom_city_UniId AND progserv_prog_UniId = " & ProgramRow("prog_UniId").ToString & " ORDER BY city_Name", Me.ProgramServiceDS.istCity, "", -1)
        Me.AddAssistantView("SELECT DISTINCT accom_UniId, accom_Name, city_UniId FROM istAccomodation, istProgramService, istCity WHERE progserv_accom_UniId = accom_UniId AND accom_SysActive = 1 AND progserv_SysActive = 1 AND city_UniId = accom_city_UniId AND progserv_prog_UniId = " & ProgramRow("prog_UniId").ToString & " ORDER BY accom_Name", Me.ProgramServiceDS.istAccomodation, "", -1)
        AccomView = New DataView(Me.ProgramServiceDS.istAccomodation)
        ServiceView = New DataView(Me.ProgramServiceDS.istProgramService)

        ' Sorting by name orders the services inside every group, and the order stays the same as
        ' the filters change below.
        ServiceView.Sort = "progserv_Name"

        For CityIndex As Int32 = 0 To Me.ProgramServiceDS.istCity.Rows.Count - 1
            CityNode = New TreeNode(Me.ProgramServiceDS.istCity.Rows(CityIndex)("city_Name"))
            AccomView.RowFilter = "city_UniId = " & Me.ProgramServiceDS.istCity.Rows(CityIndex)("city_UniId").ToString
            For AccomIndex As Int32 = 0 To AccomView.Count - 1
                AccomNode = New TreeNode(AccomView(AccomIndex)("accom_Name"))
                ServiceView.RowFilter = "progserv_accom_UniId = " & AccomView(AccomIndex)("accom_UniId").ToString
                ServiceTypeNode = Nothing
                Dim ServiceTypeArray As ArrayList = New ArrayList
                For ServiceIndex As Int32 = 0 To ServiceView.Count - 1
                    ' The first service with a given nonzero room type creates that room type's
                    ' node and lists every service of that type. Later services of the same type
                    ' fail the Contains test and go to the Else branch. For example, two services
                    ' with room type 5 give one node holding both.
                    If ServiceView(ServiceIndex)("progserv_accomroomtype_UniId") > 0 AndAlso Not ServiceTypeArray.Contains(ServiceView(ServiceIndex)("progserv_accomroomtype_UniId")) Then
                        ServiceTypeArray.Add(ServiceView(ServiceIndex)("progserv_accomroomtype_UniId"))
                        ServiceNode = New TreeNode(ServiceView(ServiceIndex)("roomtype_Name"))
                        AccomNode.Nodes.Add(ServiceNode)
                        Dim OldFilter As String = ServiceView.RowFilter
                        ' The filter is narrowed for a moment to this room type and put back
                        ' afterwards. Restoring the old filter gives the same sorted rows, so
                        ' ServiceIndex still points at the same service.
                        ServiceView.RowFilter = "progserv_accomroomtype_UniId=" & ServiceView(ServiceIndex)("progserv_accomroomtype_UniId")
                        RoomTypeNode = ServiceNode


                        For Row2 As Int32 = 0 To ServiceView.Count - 1
                            ServiceNode = New TreeNode(ServiceView(Row2)("progserv_Name"))
                            ServiceNode.Tag = ServiceView(Row2)("progserv_UniId").ToString
                            RoomTypeNode.Nodes.Add(ServiceNode)
                        Next

                        ServiceView.RowFilter = OldFilter
                    Else
                        Dim OldFilter As String = ServiceView.RowFilter
                        ' The filter adds progserv_UniId, so a service with room type 0 matches
                        ' only itself, and the outer loop adds it once. A repeated room type
                        ' service matches no rows here, because its room type is not 0. That stops
                        ' it being added a second time.
                        ServiceView.RowFilter = "progserv_accomroomtype_UniId=0 AND progserv_supply_UniId=" & ServiceView(ServiceIndex)("progserv_supply_UniId") & " AND progserv_UniId=" & ServiceView(ServiceIndex)("progserv_UniId")
                        For Row2 As Int32 = 0 To ServiceView.Count - 1
                            ' The "Ellátás" node is created lazily, so an accommodation with no
                            ' such services gets no empty node; it is reset to Nothing for each
                            ' accommodation.
                            If ServiceTypeNode Is Nothing Then
                                ServiceTypeNode = New TreeNode("Ellátás")
                                AccomNode.Nodes.Add(ServiceTypeNode)
                            End If
                            ServiceNode = New TreeNode(ServiceView(Row2)("progserv_Name"))
                            ServiceNode.Tag = ServiceView(Row2)("progserv_UniId").ToString
                            ServiceTypeNode.Nodes.Add(ServiceNode)
                        Next
                        ServiceView.RowFilter = OldFilter
                    End If
                Next
                CityNode.Nodes.Add(AccomNode)
            Next
            Me.ServiceTree.Nodes.Add(CityNode)
        Next

        ' Services not linked to any accommodation sit at the tree root, after the city nodes.
        ServiceView.RowFilter = "progserv_accom_UniId = 0"
        For Row2 As Int32 = 0 To ServiceView.Count - 1
            ServiceNode = New TreeNode(ServiceView(Row2)("progserv_Name"))
            ServiceNode.Tag = ServiceView(Row2)("progserv_UniId").ToString
            Me.ServiceTree.Nodes.Add(ServiceNode)
        Next

        Me.FillTree = False
        Me.ServiceTree.EndUpdate()
        ' The city and accommodation tables only serve as scaffolding for the tree and are emptied
        ' once it is built.
        Me.ProgramServiceDS.istCity.Rows.Clear()
        Me.ProgramServiceDS.istAccomodation.Rows.Clear()
    End Sub

    Private Sub ServiceTree_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles ServiceTree.AfterSelect
        ' Acts only on real user selections in Browse; selections made while FillServiceTree runs
        ' or while editing leave ID unchanged.
        If Me.FormState = CaltaVik.Enums.FormStates.Browse And Not Me.FillTree Then
            n_servprice_pricecurr_UniId.BeginUpdate()
            n_servprice_priceunittype_UniId.BeginUpdate()
            n_servprice_supplycurr_UniId.BeginUpdate()
            n_servprice_supplyunittype_UniId.BeginUpdate()
            n_servprice_servrule_UniId.BeginUpdate()
            n_servprice_brokzonename_UniId.BeginUpdate()
            ' The selected node's Tag is copied into ID; FillServiceTree sets Tags only on service
            ' nodes. The six price combos are wrapped in BeginUpdate and EndUpdate so they do not
            ' redraw in the middle while this assignment runs.
            ID = Me.ServiceTree.SelectedNode.Tag
            n_servprice_pricecurr_UniId.EndUpdate()
            n_servprice_priceunittype_UniId.EndUpdate()
            n_servprice_supplycurr_UniId.EndUpdate()
            n_servprice_supplyunittype_UniId.EndUpdate()
            n_servprice_servrule_UniId.EndUpdate()
            n_servprice_brokzonename_UniId.EndUpdate()
        End If
    End Sub

    'A szolgáltatás típusa alapján ki/bekapcsolja a controllokat
    Private Sub ActivateServTypeControls()
        ' Each control is enabled straight from the matching flag of the selected service type
        ' row, so ServTypeRow must already be loaded.
        Me.SupplierBTN.Enabled = ServTypeRow.servtype_Supplier
        Me.AccomodationBTN.Enabled = ServTypeRow.servtype_Accomodation
        Me.n_progserv_AccomRoomType_UniId.Enabled = ServTypeRow.servtype_RoomType

        Me.n_progserv_supply_UniId.Enabled = ServTypeRow.servtype_Supply
        Me.n_progserv_transgroup_UniId.Enabled = ServTypeRow.servtype_Transport
        Me.n_progserv_transdirection_UniId.Enabled = ServTypeRow.servtype_Transport
        Me.n_progserv_headcount_UniId.Enabled = ServTypeRow.servtype_HeadCount
    End Sub

    ''' <summary>
    ''' Resets every type-dependent value to 0 or an empty string. Insured and invoiceable take
    ''' their defaults from the service type. Refresh updates the bound controls, and the matching
    ''' validation errors are cleared because the fields are empty on purpose.
    ''' </summary>
    Private Sub SetServTypeControlsValue()
        'Partner
        Me.ParentTableCM.Current("progserv_client_TechId") = 0
        Me.ParentTableCM.Current("client_Name") = ""

        'Szállás
        Me.ParentTableCM.Current("progserv_accom_UniId") = 0
        Me.ParentTableCM.Current("accom_Name") = ""
        Me.ParentTableCM.Current("accom_Code") = ""

        'Szállás kategória
        Me.ParentTableCM.Current("progserv_accomroomtype_UniId") = 0

        'Ellátás
        Me.ParentTableCM.Current("progserv_supply_UniId") = 0
        Me.ParentTableCM.Current("progserv_transgroup_UniId") = 0
        Me.ParentTableCM.Current("progserv_transdirection_UniId") = 0
        Me.ParentTableCM.Current("progserv_headcount_UniId") = 0

        'Biztosítás
        Me.ParentTableCM.Current("progserv_Insured") = ServTypeRow.servtype_StornoInsurance
        'Számlázhatóság
        Me.ParentTableCM.Current("progserv_Invoiceable") = ServTypeRow.servtype_Invoiceable
        Me.ParentTableCM.Refresh()

        ErrorProvider.SetError(Me.c_client_Name, "")
        ErrorProvider.SetError(Me.c_accom_Name, "")
        ErrorProvider.SetError(Me.n_progserv_AccomRoomType_UniId, "")
        ErrorProvider.SetError(Me.n_progserv_supply_UniId, "")
        ErrorProvider.SetError(Me.n_progserv_transgroup_UniId, "")
        ErrorProvider.SetError(Me.n_progserv_transdirection_UniId, "")
    End Sub

    Private Sub n_progserv_ServType_UniId_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles n_progserv_ServType_UniId.SelectedValueChanged
        If Not Me.n_progserv_ServType_UniId.SelectedValue Is Nothing Then
            If Me.FormState <> CaltaVik.Enums.FormStates.Browse Then
                ' Uses the first service type row with the selected id. The lookup is skipped in
                ' Browse, and also when nothing is selected.
                ServTypeRow = Me.ProgramServiceDS.istServiceType.Select("servtype_UniId = " & Me.n_progserv_ServType_UniId.SelectedValue.ToString)(0)
                ActivateServTypeControls()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Holds the service type value from the moment the combo was entered; it is compared when the
    ''' combo is validated.
    ''' </summary>
    Private ServTypeEnterValue As Object

    Private Sub n_progserv_ServType_UniId_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles n_progserv_ServType_UniId.Enter
        ServTypeEnterValue = Me.n_progserv_ServType_UniId.SelectedValue
    End Sub

    Private Sub n_progserv_ServType_UniId_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles n_progserv_ServType_UniId.Validated
        ' Dependent values are wiped only when the combo is enabled and either the record is new
        ' or the type really changed. Object.Equals compares the boxed values, so leaving with the
        ' same id 3 that was entered keeps the values, and switching from 3 to 4 resets them.
        If Me.n_progserv_ServType_UniId.Enabled AndAlso (Me.FormState = CaltaVik.Enums.FormStates.AddNew OrElse Not Object.Equals(ServTypeEnterValue, Me.n_progserv_ServType_UniId.SelectedValue)) Then
            SetServTypeControlsValue()
        End If
        ' A service type id of 0 means no type is chosen, so only a nonzero id clears the error.
        If Me.n_progserv_ServType_UniId.SelectedValue <> 0 Then ErrorProvider.SetError(Me.n_progserv_ServType_UniId, "")
    End Sub

    Private Sub c_progserv_Name_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles c_progserv_Name.Validated
        ' The name error is cleared only when the text is not empty.
        If Me.c_progserv_Name.Text <> "" Then ErrorProvider.SetError(Me.c_progserv_Name, "")
    End Sub

    Private Sub n_progserv_RealizeService_TechId_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles n_progserv_RealizeService_TechId.Validated
        ' As with service type, a value of 0 counts as no selection and keeps the error.
        If Me.n_progserv_RealizeService_TechId.SelectedValue <> 0 Then ErrorProvider.SetError(Me.n_progserv_RealizeService_TechId, "")
    End Sub

#End Region


    Private Sub n_servprice_MarginPercent_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles n_servprice_MarginPercent.Enter
        ' Selects all the text on entry, so typing replaces the whole percentage instead of adding
        ' to it; the two handlers below do the same.
        Me.n_servprice_MarginPercent.Select(0, n_servprice_MarginPercent.Text.Length)
    End Sub

    Private Sub servprice_PricePercent_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles servprice_PricePercent.Enter
        Me.servprice_PricePercent.Select(0, servprice_PricePercent.Text.Length)
    End Sub

    Private Sub n_servprice_BrokeragePercent_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles n_servprice_BrokeragePercent.Enter
        Me.n_servprice_BrokeragePercent.Select(0, n_servprice_BrokeragePercent.Text.Length)
    End Sub

End Class
