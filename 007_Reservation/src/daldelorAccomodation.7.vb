' Maintains an accommodation record's detail data in AccomodationDS through the currency managers
' ParentTableCM, RoomTypeCM and accomPicCM. Count queries check whether an accommodation or room
' type is referenced by reservations or program services. Room-type input runs as a cycle:
' OpenInputRoomtype, then a save that validates, closes input and commits. The attribute checklist
' is filled with Editable off, and ItemCheck then adds or deletes attribute rows. A country, city,
' accommodation tree is rebuilt from the dataset, and its selection is kept in step with the
' current record.
Partial Public Class daldelorAccomodation
    Inherits CaltaVik.DataForm

#Region " SQL Statements "

    Private Const SQL_IS_ACCOMODATION_ON_RESERVATION As String = _
        "SELECT ISNULL(COUNT(*),0) " & _
        "FROM istAccomodation " & _
            "INNER JOIN istReservationDetail ON resdet_accom_UniId=accom_UniId AND resdet_SysActive=1 " & _
            "INNER JOIN istReservation ON resdet_res_TechId=res_TechId AND res_SysActive=1 AND res_resstat_UniId<>6 " & _
        "WHERE accom_SysActive=1 AND accom_UniId=@accom_UniId"

    ''' <summary>
    ''' The detail must match both the accommodation and the room type; unlike the accommodation
    ''' query, there is no status filter, so reservations of any status count.
    ''' </summary>
    Private Const SQL_IS_ACCOMROOMTYPE_ON_RESERVATION As String = _
        "SELECT ISNULL(COUNT(*),0) " & _
        "FROM istAccomRoomType " & _
            "INNER JOIN istAccomodation ON accomroomtype_accom_UniId=accom_UniId AND accom_SysActive=1 " & _
            "INNER JOIN istReservationDetail ON resdet_accom_UniId=accom_UniId AND resdet_accomroomtype_UniId=accomroomtype_UniId AND resdet_SysActive=1 " & _
            "INNER JOIN istReservation ON resdet_res_TechId=res_TechId AND res_SysActive=1 " & _
        "WHERE accomroomtype_SysActive=1 AND accomroomtype_UniId=@accomroomtype_UniId"

    ''' <summary>
    ''' Counts active program services whose room-type column points at the given room type.
    ''' </summary>
    Private Const SQL_IS_ACCOMROOMTYPE_ON_PROGRAMSERVICE As String = _
       "SELECT ISNULL(COUNT(*),0) " & _
       "FROM istAccomRoomType " & _
           "INNER JOIN istProgramService ON progserv_accomroomtype_UniId=accomroomtype_UniId AND progserv_SysActive=1 " & _
       "WHERE accomroomtype_SysActive=1 AND accomroomtype_UniId=@accomroomtype_UniId"

#End Region
#Region " Private Declarations "

#End Region
#Region " Form Event Handlers "

    ''' <summary>
    ''' A missing selection or a selected value of 0 sets error message 78 on the combo and returns,
    ''' so input stays open and nothing is committed.
    ''' </summary>
    Private Sub SaveRoomTypeBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveRoomTypeBTN.Click
        If n_accroomtype_roomtype_UniId.SelectedIndex = -1 Or n_accroomtype_roomtype_UniId.SelectedValue = 0 Then
            ErrorProvider.SetError(n_accroomtype_roomtype_UniId, CaltaVik.Globals.GetMessage(78))
            Return
        End If

        ' Button visibility and the navigator state are restored before the row is committed.
        CloseInputRoomType()

        ' Copies the combo's display text into roomtype_Name, so the current row holds the name
        ' alongside the chosen id.
        RoomTypeCM.Current("roomtype_Name") = n_accroomtype_roomtype_UniId.Text

        ' Commits the pending edit of the current room-type row into the dataset.
        RoomTypeCM.EndCurrentEdit()

        ' Beviteli felület megjelenítséének tiltása
        CaltaVik.Globals.OpenCloseInput(AccomRoomType_TabPage, False, "INPUT", "CONTROL")

        ' A row now exists, so Modify and Delete are enabled whatever CloseInputRoomType decided
        ' from the count.
        ModifyRoomTypeBTN.Enabled = True
        DeleteRoomTypeBTN.Enabled = True
    End Sub
    ''' <summary>
    ''' Clears the error only for a real, non-zero selection; otherwise the error set on save
    ''' remains.
    ''' </summary>
    Private Sub n_accroomtype_roomtype_UniId_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles n_accroomtype_roomtype_UniId.Validated
        If n_accroomtype_roomtype_UniId.SelectedIndex <> -1 And n_accroomtype_roomtype_UniId.SelectedValue <> 0 Then
            ErrorProvider.SetError(n_accroomtype_roomtype_UniId, "")
        End If
    End Sub
    ''' <summary>
    ''' Looks up the chosen room type; the id must exist in istRoomType, or indexing the empty
    ''' Select result throws.
    ''' </summary>
    Private Sub n_accroomtype_roomtype_UniId_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles n_accroomtype_roomtype_UniId.SelectedValueChanged
        If Not IsNothing(n_accroomtype_roomtype_UniId.SelectedValue) Then
            Dim rw As AccomodationDS.istRoomTypeRow = CType(AccomodationDS.istRoomType.Select("roomtype_UniId = " & n_accroomtype_roomtype_UniId.SelectedValue.ToString)(0), AccomodationDS.istRoomTypeRow)
            ' A bed count of 0 makes the count user-editable, starting at 0; otherwise it is
            ' fixed, so a type with 2 beds shows 2 in a disabled control.
            If rw.roomtype_Bed = 0 Then
                n_accroomtype_Bed.Enabled = True
                n_accroomtype_Bed.Value = 0
            Else
                n_accroomtype_Bed.Enabled = False
                n_accroomtype_Bed.Value = rw.roomtype_Bed
            End If
        End If
    End Sub
    ''' <summary>
    ''' Swaps the add/modify/delete buttons for save/cancel and sets the MDI navigator to
    ''' DETAILINPUT; CloseInputRoomType undoes both.
    ''' </summary>
    Private Sub OpenInputRoomtype()
        AddNewRoomTypeBTN.Visible = False
        ModifyRoomTypeBTN.Visible = False
        DeleteRoomTypeBTN.Visible = False

        SaveRoomTypeBTN.Visible = True
        CancelRoomTypeBTN.Visible = True

        CType(Me.MdiParent, CaltaVik.MainForm).NavigatorState = CaltaVik.Enums.FormStates.DETAILINPUT
    End Sub
    ''' <summary>
    ''' Modify and Delete become usable only when RoomTypeCM has at least one row; the navigator
    ''' returns to this form's own FormState.
    ''' </summary>
    Private Sub CloseInputRoomType()
        AddNewRoomTypeBTN.Enabled = True

        If RoomTypeCM.Count > 0 Then
            ModifyRoomTypeBTN.Enabled = True
            DeleteRoomTypeBTN.Enabled = True
        Else
            ModifyRoomTypeBTN.Enabled = False
            DeleteRoomTypeBTN.Enabled = False
        End If

        AddNewRoomTypeBTN.Visible = True
        ModifyRoomTypeBTN.Visible = True
        DeleteRoomTypeBTN.Visible = True

        SaveRoomTypeBTN.Visible = False
        CancelRoomTypeBTN.Visible = False

        ' The bed count is re-enabled only by the selection handler for zero-bed room types.
        n_accroomtype_Bed.Enabled = False

        CType(Me.MdiParent, CaltaVik.MainForm).NavigatorState = Me.FormState
    End Sub

    Private Sub ContBTN_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ContBTN.Click
        ' The test covers the whole istAccomRoomType table, not only the current row; when it
        ' passes, the current accommodation row and room-type id go to the date-handling form,
        ' otherwise message 505 is shown.
        If AccomodationDS.istAccomRoomType.Select("accomroomtype_DateHandler = 1").Length > 0 Then
            Dim f As New daldelorAccomodationCont(CType(ParentTableCM.Current, DataRowView), RoomTypeCM.Current.Item("accomroomtype_UniId"))
            f.Text = "Dátumkezelés"
            CObj(MdiParent).FormBirth(f, Me)
        Else
            MsgBox(CaltaVik.Globals.GetMessage(505), MsgBoxStyle.Exclamation, Me.Text)
        End If
    End Sub

#End Region

    Private Sub FillAccomAttributeList()
        AccomAttributeList.BeginUpdate()

        ' With Editable False, ItemCheck makes no row changes while the list is refilled.
        Editable = False
        AccomAttributeList.Items.Clear()
        Dim i As Int32
        ' Types with an attribute row are listed checked; in INPUT or NEWREC the others are listed
        ' unchecked, and otherwise they are omitted. Only in those two states does a list index
        ' equal the type's row index, which ItemCheck relies on.
        For i = 0 To AccomodationDS.istAccomAttributeType.Rows.Count - 1
            If AccomodationDS.istAccomAttribute.Select("accomattr_accomattype_UniId = " & AccomodationDS.istAccomAttributeType.Rows(i).Item("accomattype_UniId").ToString).Length > 0 Then
                AccomAttributeList.Items.Add(AccomodationDS.istAccomAttributeType.Rows(i).Item("accomattype_Name"), True)
            ElseIf FormState = CaltaVik.Enums.FormStates.INPUT Or FormState = CaltaVik.Enums.FormStates.NEWREC Then
                AccomAttributeList.Items.Add(AccomodationDS.istAccomAttributeType.Rows(i).Item("accomattype_Name"), False)
            End If
        Next
        Editable = True

        AccomAttributeList.EndUpdate()

    End Sub

    Private Sub AccomAttributeList_ItemCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemCheckEventArgs) Handles AccomAttributeList.ItemCheck
        ' Row changes happen only in the two input states and outside FillAccomAttributeList.
        If (FormState = CaltaVik.Enums.FormStates.INPUT Or FormState = CaltaVik.Enums.FormStates.NEWREC) And Editable Then
            Dim rw As AccomodationDS.istAccomAttributeRow = AccomodationDS.istAccomAttribute.NewistAccomAttributeRow
            ' Checking adds an active attribute row linking the current accommodation to the type
            ' at e.Index.
            If e.NewValue = CheckState.Checked Then
                rw.accomattr_accom_UniId = ParentTableCM.Current("accom_UniId")
                rw.accomattr_accomattype_UniId = AccomodationDS.istAccomAttributeType.Rows(e.Index).Item("accomattype_UniId")
                rw.accomattr_SysActive = True
                AccomodationDS.istAccomAttribute.Rows.Add(rw)
            Else
                ' Unchecking deletes the first non-deleted attribute row with that type id; the
                ' filter does not include the accommodation id.
                rw = CType(AccomodationDS.istAccomAttribute.Select("accomattr_accomattype_UniId = " & AccomodationDS.istAccomAttributeType.Rows(e.Index).Item("accomattype_UniId").ToString)(0), AccomodationDS.istAccomAttributeRow)
                rw.Delete()
                rw.EndEdit()
            End If
        End If
    End Sub

    ''' <summary>
    ''' The id is inserted as integer text, and the query returns True when the scalar count is
    ''' above 0.
    ''' </summary>
    Private Function IsAccomRoomtypeOnProgramService(ByVal accomroomtype_UniId As Integer) As Boolean
        Dim sql As String = SQL_IS_ACCOMROOMTYPE_ON_PROGRAMSERVICE
        sql = sql.Replace("@accomroomtype_UniId", CStr(accomroomtype_UniId))
        Return (CaltaVik.Globals.ExecuteScalar(sql, Connection, False) > 0)
    End Function

    ''' <summary>
    ''' Same pattern as the room-type check, using the accommodation reservation query.
    ''' </summary>
    Private Function IsAccomodationOnReservation(ByVal accom_UniId As Integer) As Boolean
        Dim sql As String = SQL_IS_ACCOMODATION_ON_RESERVATION
        sql = sql.Replace("@accom_UniId", CStr(accom_UniId))
        Return (CaltaVik.Globals.ExecuteScalar(sql, Connection, False) > 0)
    End Function

    ''' <summary>
    ''' Same pattern, using the room-type reservation query.
    ''' </summary>
    Private Function IsAccomRoomtypeOnReservation(ByVal accomroomtype_UniId As Integer) As Boolean
        Dim sql As String = SQL_IS_ACCOMROOMTYPE_ON_RESERVATION
        sql = sql.Replace("@accomroomtype_UniId", CStr(accomroomtype_UniId))
        Return (CaltaVik.Globals.ExecuteScalar(sql, Connection, False) > 0)
    End Function

    Private Sub FillAccomTV()
        ' Clears and rebuilds the whole tree inside one update batch, then gives the tree focus.
        AccomTV.Nodes.Clear()
        AccomTV.BeginUpdate()
        AddCountryTreeNodes(AccomTV)
        AccomTV.EndUpdate()
        AccomTV.Select()
    End Sub

    Private Sub AddCountryTreeNodes(ByVal tv As TreeView)
        Dim rwCountry As AccomodationDS.istCountryRow
        For Each rwCountry In AccomodationDS.istCountry
            ' Skips the country whose lower-cased name equals this literal, and adds a country
            ' node only when at least one city under it was added.
            If rwCountry.country_NameHun.ToLower <> "--- üres ---" Then
                Dim cnode As New CountryTreeNode(rwCountry.country_NameHun, rwCountry.country_UniId)
                If Me.AddCityTreeNodes(rwCountry.country_UniId, cnode) Then
                    tv.Nodes.Add(cnode)
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Cities without accommodations are left out. For example, city A with 2 accommodations and
    ''' city B with none give only node A, and True is returned.
    ''' </summary>
    Private Function AddCityTreeNodes(ByVal country_UniId As Integer, ByVal parentNode As TreeNode) As Boolean
        Dim rwa() As DataRow
        rwa = AccomodationDS.istCity.Select("country_UniId=" & CStr(country_UniId))
        Dim rwCity As AccomodationDS.istCityRow
        Dim ret As Boolean = False
        For Each rwCity In rwa
            Dim ctnode As New CityTreeNode(rwCity.city_Name, rwCity.city_UniId)
            Dim hasAccomodation As Boolean = AddAccomodationTreeNodes(rwCity.city_UniId, ctnode)
            ret = ret Or hasAccomodation
            If hasAccomodation Then
                parentNode.Nodes.Add(ctnode)
            End If
        Next
        Return ret
    End Function

    ''' <summary>
    ''' Adds one leaf per accommodation of the city; the result reports whether there was any.
    ''' </summary>
    Private Function AddAccomodationTreeNodes(ByVal city_UniId As Integer, ByVal parentNode As TreeNode) As Boolean
        Dim rwa() As DataRow
        rwa = AccomodationDS.istAccomodation.Select("accom_city_UniId=" & CStr(city_UniId))
        Dim rwAccom As AccomodationDS.istAccomodationRow
        For Each rwAccom In rwa
            Dim atnode As New AccomodationTreeNode(rwAccom.accom_Name, rwAccom.accom_UniId)
            parentNode.Nodes.Add(atnode)
        Next
        If rwa.Length > 0 Then
            Return True
        Else
            Return False
        End If
    End Function

    Private Sub SelectTreeNode(ByVal nodes As TreeNodeCollection)
        ' Does nothing when ParentTableCM has no current position.
        If ParentTableCM.Position >= 0 Then
            Dim accom_UniId As Object
            accom_UniId = CType(ParentTableCM.Current, DataRowView).Item("accom_UniId")
            Dim tn As TreeNode
            For Each tn In nodes
                If tn.Nodes IsNot Nothing Then
                    ' Node kinds are matched by the full type name, so the check depends on the
                    ' namespace; the search goes on after a match and recurses into every other
                    ' node.
                    If tn.GetType.ToString = "Reservation.AccomodationTreeNode" AndAlso CType(tn, AccomodationTreeNode).Accom_UniId = accom_UniId Then
                        tn.EnsureVisible()
                        AccomTV.SelectedNode = tn
                    Else
                        SelectTreeNode(tn.Nodes)
                    End If
                End If
            Next
        End If
    End Sub

    Private Sub AccomTV_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles AccomTV.AfterSelect
        ' Only accommodation leaves react, and only while the tree is enabled; ID is assigned only
        ' when PosChanged is False.
        If e.Node.GetType.ToString = "Reservation.AccomodationTreeNode" AndAlso AccomTV.Enabled Then
            Dim accom_UniId As Integer
            accom_UniId = CType(e.Node, AccomodationTreeNode).Accom_UniId
            If Not PosChanged Then
                ID = accom_UniId
            End If
        End If
    End Sub

    ''' <summary>
    ''' After a delete, the tree is rebuilt and the node of the record that is now current is
    ''' selected again.
    ''' </summary>
    Private Sub daldelorAccomodation__Deleted(ByVal Sender As System.Object, ByVal e As CaltaVik.EventArgs.DeleteEventArg) Handles Me._Deleted
        FillAccomTV()
        SelectTreeNode(AccomTV.Nodes)
    End Sub

    Private Sub AccomPic_AddNewBTN_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AccomPic_AddNewBTN.Click
        Dim fd As New OpenFileDialog()
        fd.Filter = "jpeg fájlok (*.jpg)|*.jpg"
        ' Cancelling the dialog adds nothing; otherwise a new picture row stores the chosen file's
        ' full local path.
        If fd.ShowDialog = Windows.Forms.DialogResult.OK Then
            accomPicCM.AddNew()
            accomPicCM.Current.Item("accompic_Url") = fd.FileName
            accomPicCM.EndCurrentEdit()
        End If

    End Sub

    Private Sub AccomPic_DeleteBTN_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AccomPic_DeleteBTN.Click
        ' Deletes the current picture row; this is a no-op when there are no pictures.
        If accomPicCM.Count > 0 Then
            accomPicCM.Current.Delete()
        End If
    End Sub
End Class
