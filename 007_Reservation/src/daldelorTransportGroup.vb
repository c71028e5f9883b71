''' <summary>
''' Edits transport groups as a parent data form, with each group's transport lines held as ordered
''' child rows of the istTransportLineGroup table. Initialisation binds the parent and child sources
''' and caches the child view's CurrencyManager, which the delete and move buttons then read, so
''' those handlers rely on it having run first. Lines arrive by paste from the transport line form,
''' which the add button opens, and each pasted line gets its type name looked up in the database.
''' Deleting a line or a whole group first counts dependent active records in the database and
''' refuses when any exist.
''' </summary>
Public Class daldelorTransportGroup
    Inherits CaltaVik.DataForm

#Region " SQL search commands "

    ''' <summary>
    ''' Counts active reservations that reach the line group through its line, the line's
    ''' containers, reservation detail containers and details. Every joined table is filtered to
    ''' active rows, so inactive links don't block deletion.
    ''' </summary>
    Const SQL_IS_TRANSLINEGROUP_ON_RESERVATION As String = "SELECT COUNT(*) " & _
        "FROM istTransportLineGroup " & _
        "INNER JOIN istTransportLine ON translinegroup_transline_UniId=transline_UniId AND transline_SysActive=1 " & _
        "INNER JOIN istTransportCont ON transcont_transline_UniId=transline_UniId AND transcont_SysActive=1 " & _
        "INNER JOIN istReservationDetailCont ON resdetcont_transcont_UniId=transcont_UniId AND resdetcont_SysActive=1 " & _
        "INNER JOIN istReservationDetail ON resdetcont_resdet_UniId=resdet_UniId AND resdet_SysActive=1 " & _
        "INNER JOIN istReservation ON resdet_res_TechId=res_TechId ANd res_SysActive=1 " & _
        "WHERE translinegroup_SysActive=1 AND translinegroup_UniId=@translinegroup_UniId"


    ''' <summary>
    ''' Counts active program services pointing to the group; any result above zero blocks deleting
    ''' the group.
    ''' </summary>
    Const SQL_IS_TRANSGROUP_ON_PROGRAMSERVICE As String = "SELECT ISNULL(COUNT(*),0) FROM istTransportGroup INNER JOIN istProgramService ON progserv_transgroup_UniId=transgroup_UniId AND progserv_SysActive=1 WHERE transgroup_SysActive=1 AND transgroup_UniId=@transgroup_UniId"
#End Region

#Region " Messages "

    ''' <summary>
    ''' Shown when the delete button finds the selected line group on a reservation; the line row is
    ''' then kept.
    ''' </summary>
    Const MSG_TRANSLINEGROUP_ON_RESERVATION As String = "A járatcsoporthoz már tartozik foglalás ezért nem törölhető!"
    ''' <summary>
    ''' Shown by the form's delete handler, which also cancels that delete.
    ''' </summary>
    Const MSG_TRANSGROUP_ON_PROGRAMSERVICE As String = "A közlekedéscsoporthoz már tartozik szolgáltatás ezért nem törölhető!"

#End Region 'Messages

#Region " Variables "
    ''' <summary>
    ''' Tracks the selected row of the line-group view. It is set in the initialise handler and read
    ''' by the delete and move buttons.
    ''' </summary>
    Dim TransLineGroupCM As CurrencyManager
#End Region

#Region " Constructors "

    Sub New()
        MyBase.New()
        InitializeComponent()

    End Sub

#End Region

#Region " Form events "

    Private Sub daldelorTransportGroup__InitializeDataForm() Handles Me._InitializeDataForm
        SetNaviButtons(True, True, True, True, False, False, True)
        ' Mono: the read-only lines grid, given the focus (Tab, a click) on a list that is empty and takes new rows, edits a
        ' row it hasn't got and fails: the program ended. Lines come by Paste (Rows.Add), so the list takes none.
        TransportLineGroupView.AllowNew = False
        ' The group adapter feeds the parent table, with transgroup_Name as its display column.
        SetParentDataSource(TransportGroupDA, "transgroup_Name", "")
        ' Child rows are linked to the current group by matching transgroup_UniId to
        ' translinegroup_transgroup_UniId.
        AddChildDataSource(TransportGroupDS.istTransportLineGroup, TransportLineGroupDA, "transgroup_UniId", "translinegroup_transgroup_UniId", True)
        ' The delete and move handlers read this manager and would fail on Nothing if it were not
        ' taken here first.
        TransLineGroupCM = CType(BindingContext.Item(TransportLineGroupView), CurrencyManager)
    End Sub

    Private Sub TransCont_AddNewBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TransCont_AddNewBTN.Click
        Dim ChildForm As New daldelorTransportLine(CaltaVik.Enums.FormTypes.New_Form)
        ChildForm.Text = "Közlekedési járatok"
        ' The line form is opened as an MDI child, with this form passed to Formbirth as its
        ' owner.
        MdiParent.Formbirth(ChildForm, Me)
    End Sub

    Private Sub TransCont_DeleteBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TransCont_DeleteBTN.Click
        ' Guard for an empty list, where Current has no row to read.
        If TransLineGroupCM.Count > 0 Then
            If IsTransportLinegroupOnReservation(CInt(CType(TransLineGroupCM.Current, DataRowView)("translinegroup_UniId"))) Then
                MsgBox(Reservation.daldelorTransportGroup.MSG_TRANSLINEGROUP_ON_RESERVATION, MsgBoxStyle.Information, "Járatcsoport")
            Else
                ' Marks the row deleted in the dataset only after the database check above found
                ' no active reservation.
                TransLineGroupCM.Current.Delete()
            End If
        End If
    End Sub

    Private Sub daldelorTransportGroup__Paste(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.InsertEventArg) Handles Me._Paste
        Dim NewRow As TransportGroup.istTransportLineGroupRow
        ' Sender is late-bound by its Name. Only a paste from the transport line form adds a row,
        ' and any other sender is ignored.
        Select Case Sender.Name
            Case "daldelorTransportLine"
                NewRow = TransportGroupDS.istTransportLineGroup.NewistTransportLineGroupRow
                NewRow("translinegroup_transline_UniId") = e.DataRowView("transline_UniId")
                NewRow("transline_Number") = e.DataRowView("transline_Number")
                ' The type name is read from the database by the line's type id, and only active
                ' types match.
                NewRow("transtype_Name") = CaltaVik.Globals.ExecuteScalar("SELECT transtype_Name FROM istTransportType WHERE transtype_SysActive = 1 AND transtype_UniId = " & e.DataRowView("transline_transtype_UniId").ToString, Nothing, False)
                NewRow("transline_Active") = e.DataRowView("transline_Active")
                ' Mono: the read-only grid, moved to row 1 as the first line comes to its empty list, fails before it
                ' has the row and keeps to row 1 (removing line 2 removed line 1); it is unbound while the line comes.
                Dim Empty As Boolean = (TransportLineGroupView.Count = 0)
                If Empty Then TransContGrid.DataSource = Nothing
                TransportGroupDS.istTransportLineGroup.Rows.Add(NewRow)
                If Empty Then TransContGrid.DataSource = TransportLineGroupView
        End Select
    End Sub

    Private Sub TransStation_MoveUpBTN_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MoveUpBTN.Click
        ' The first row can't move up. The current row and the one above trade numbers, so numbers
        ' 4 and 3 become 3 and 4.
        If TransLineGroupCM.Position > 0 Then
            Dim MovingRowView As DataRowView
            TransLineGroupCM.Current("translinegroup_Number") = TransLineGroupCM.Current("translinegroup_Number") - 1
            MovingRowView = TransportLineGroupView(TransLineGroupCM.Position - 1)
            MovingRowView("translinegroup_Number") = MovingRowView("translinegroup_Number") + 1
            TransLineGroupCM.Refresh()
            TransLineGroupCM.Position = TransLineGroupCM.Current("translinegroup_Number")
        End If
    End Sub

    Private Sub MoveDownBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MoveDownBTN.Click
        ' The last row can't move down. The current row gains one and the row below loses one, so
        ' numbers 2 and 3 become 3 and 2.
        If TransLineGroupCM.Position < TransLineGroupCM.Count - 1 Then
            Dim MovingRowView As DataRowView
            TransLineGroupCM.Current("translinegroup_Number") = TransLineGroupCM.Current("translinegroup_Number") + 1
            MovingRowView = TransportLineGroupView(TransLineGroupCM.Position + 1)
            MovingRowView("translinegroup_Number") = MovingRowView("translinegroup_Number") - 1
            TransContGrid.Refresh()
            TransLineGroupCM.Position = TransLineGroupCM.Current("translinegroup_Number")
        End If
    End Sub

    Private Sub daldelorTransportGroup__Delete(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.DeleteEventArg) Handles Me._Delete
        ' The handler refuses to delete a group that any active program service uses by setting
        ' e.Cancel.
        If IsTransportGroupOnProgramService(CInt(CType(ParentTableCM.Current, DataRowView)("transgroup_UniId"))) Then
            MsgBox(Reservation.daldelorTransportGroup.MSG_TRANSGROUP_ON_PROGRAMSERVICE, MsgBoxStyle.Information, "Közlekedés csoport")
            e.Cancel = True
        End If
    End Sub

    Private Function IsTransportGroupOnProgramService(ByVal transgroup_UniId As Integer) As Boolean
        ' The id is written into the SQL text in place of its placeholder. Being an Integer, CStr
        ' turns it into digits only.
        Dim sSql As String = Reservation.daldelorTransportGroup.SQL_IS_TRANSGROUP_ON_PROGRAMSERVICE.Replace("@transgroup_UniId", CStr(transgroup_UniId))
        Return CaltaVik.Globals.ExecuteScalar(sSql, Connection, False) > 0
    End Function

    Private Function IsTransportLinegroupOnReservation(ByVal translinegroup_UniId As Integer) As Boolean
        Dim sSql As String = Reservation.daldelorTransportGroup.SQL_IS_TRANSLINEGROUP_ON_RESERVATION.Replace("@translinegroup_UniId", CStr(translinegroup_UniId))
        ' True when at least one active reservation holds the line group.
        Return CaltaVik.Globals.ExecuteScalar(sSql, Connection, False) > 0
    End Function

#End Region

End Class
