''' <summary>
''' Dialog that applies one bulk action to every day from DateFrom to DateTo for the room type of
''' the parent form's current row. Multiply copies the current row's settings into new in-memory
''' rows and saves them through the parent's adapter. Modify builds an UPDATE that sets only the
''' fields whose Edit_ box is checked. Delete marks unbooked rows inactive. The Action combo drives
''' the OnEmpty/OnMultiply/OnModify/OnDelete methods, each Edit_ checkbox enables its value control,
''' and ActivateOkBtn gates OK in Modify mode.
''' </summary>
Public Class daldelorModDel

    Public Sub New(ByVal AccomCont As CaltaVik.DataForm)
        MyBase.New()

        ' The passed form must be an daldelorAccomodationCont; the field assignment converts it to that
        ' type.
        Me.AccomCont = AccomCont

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

    ''' <summary>
    ''' Holds the parent form. It supplies the current row (ParentTableCM.Current), the DataSet and
    ''' adapter used by Multiply, and AccomodationRow, whose accom_DayGuarantee gives the guarantee
    ''' offset in days.
    ''' </summary>
    Private AccomCont As daldelorAccomodationCont

    ''' <summary>
    ''' Both dates start at the current row's date, so the default range is that single day. Setting
    ''' index 0 raises SelectedIndexChanged when the index actually changes, which runs OnEmpty and
    ''' leaves OK disabled.
    ''' </summary>
    Private Sub daldelorModDel_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.DateFrom.Value = Me.AccomCont.ParentTableCM.Current("accomcont_Date")
        Me.DateTo.Value = Me.AccomCont.ParentTableCM.Current("accomcont_Date")
        Me.Action.SelectedIndex = 0
    End Sub

    Private Sub OkBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OkBTN.Click
        ' A contingent row needs a non-zero amount. Cont_CheckedChanged clears this error when
        ' Cont is unchecked.
        If Me.Cont.Checked And Me.Amount.Value = 0 Then
            Me.ErrorProvider1.SetError(Me.Amount, "Nem lehet nulla.")
            Exit Sub
        End If

        ' When both Cont and Request are being edited, at least one of them must be checked.
        ' Checking either one clears both errors in its CheckedChanged handler.
        If Me.Edit_Cont.Checked And Me.Edit_Request.Checked And Not Me.Cont.Checked And Not Me.Request.Checked Then
            Me.ErrorProvider1.SetError(Me.Cont, CaltaVik.Globals.GetMessage(508))
            Me.ErrorProvider1.SetError(Me.Request, CaltaVik.Globals.GetMessage(508))
            Exit Sub
        End If

        Dim MsgS As String = CaltaVik.Globals.GetMessage(456)
        ' 36 is Yes/No buttons plus the question icon (4 + 32). Only Yes proceeds; No leaves the
        ' dialog open with its current settings.
        If (MsgBox(MsgS, 36, Me.Text) = MsgBoxResult.Yes) Then
            Select Case Me.Action.SelectedIndex
                Case 1 'Multiply
                    Dim Start_ As Short = 0
                    ' The loop bound is inclusive. For example, 1 March to 5 March gives End_ = 4,
                    ' so i runs from 0 to 4 and five dates are produced. If DateTo is before
                    ' DateFrom, End_ is negative and no rows are made.
                    Dim End_ As Short = CType(CType(Me.DateTo.Value, Date).Subtract(CType(Me.DateFrom.Value, Date)).Days, Short)
                    Dim isttmp As AccomodationContDS.istAccomodationContRow
                    Dim i As Short
                    For i = Start_ To End_
                        isttmp = Me.AccomCont.AccomodationContDS.istAccomodationCont.NewistAccomodationContRow
                        ' Every new row takes the room type of the parent's current row, the same
                        ' key the duplicate check below filters on.
                        isttmp.accomcont_AccomRoomType_UniId = CType(Me.AccomCont.ParentTableCM.Current("accomcont_AccomRoomType_UniId"), Integer)
                        isttmp.accomcont_Date = CType(Me.DateFrom.Value, Date).AddDays(i)
                        isttmp.accomcont_Active = Me.Active.Checked
                        isttmp.accomcont_IsCont = Me.Cont.Checked
                        isttmp.accomcont_IsRequest = Me.Request.Checked
                        isttmp.accomcont_Amount = Me.Amount.Value
                        isttmp.accomcont_Guarantee = Me.Guarantee.Checked
                        isttmp.accomcont_B2B = Me.B2B.Value
                        isttmp.accomcont_B2C = Me.B2C.Value
                        ' The guarantee date is the row date minus accom_DayGuarantee days. For
                        ' example, 10 March with a value of 3 gives 7 March. Modify's DATEADD
                        ' branch uses the same rule.
                        isttmp.accomcont_DateGuarantee = isttmp.accomcont_Date.AddDays((-1) * Me.AccomCont.AccomodationRow("accom_DayGuarantee"))
                        ' Days that already have a row for this room type in the loaded table are
                        ' skipped, so existing rows are never overwritten. The check only sees
                        ' rows present in the local DataSet.
                        If Me.AccomCont.AccomodationContDS.istAccomodationCont.Select("accomcont_AccomRoomType_UniId = " + Me.AccomCont.ParentTableCM.Current("accomcont_AccomRoomType_UniId").ToString + " AND accomcont_Date = " + CaltaVik.Globals.Date2SqlStr(isttmp.accomcont_Date)).Length = 0 Then
                            Me.AccomCont.AccomodationContDS.istAccomodationCont.Rows.Add(isttmp)
                        End If
                    Next
                    ' Update sends the added rows to the database. AcceptChanges then marks them
                    ' unchanged, so a later Update on the parent does not insert them again.
                    Me.AccomCont.AccomodationContDA.Update(Me.AccomCont.AccomodationContDS.istAccomodationCont)
                    Me.AccomCont.AccomodationContDS.istAccomodationCont.AcceptChanges()
                Case 2 'Modify
                    ' Collects ", column = value" fragments. In this mode ActivateOkBtn keeps OK
                    ' disabled until one of the six Edit_ boxes is checked, and each of them
                    ' appends at least one fragment, so the string is never empty when it is used.
                    Dim sqlStr As String = ""
                    If Me.Edit_Active.Checked Then
                        ' Booleans are written as 1/0 literals for the bit columns.
                        sqlStr += ", accomcont_Active = " + IIf(Me.Active.Checked, "1", "0")
                    End If

                    If Me.Edit_Cont.Checked Then
                        sqlStr += ", accomcont_IsCont = " + IIf(Me.Cont.Checked, "1", "0")
                        ' The amount is written together with IsCont whenever Cont is edited. The
                        ' zero check at the top of the handler applies only when Cont is checked.
                        sqlStr += ", accomcont_Amount = " + Me.Amount.Value.ToString
                    End If

                    If Me.Edit_Request.Checked Then
                        sqlStr += ", accomcont_IsRequest = " + IIf(Me.Request.Checked, "1", "0")
                    End If

                    If Me.Edit_B2B.Checked Then
                        sqlStr += ", accomcont_B2B = " + Me.B2B.Value.ToString
                    End If

                    If Me.Edit_B2C.Checked Then
                        sqlStr += ", accomcont_B2C = " + Me.B2C.Value.ToString
                    End If

                    If Me.Edit_Guarantee.Checked Then
                        If Me.Guarantee.Checked Then
                            sqlStr += ", accomcont_Guarantee = 1"
                            If Me.Edit_DateGuarantee.Checked Then
                                sqlStr += ", accomcont_DateGuarantee = " + CaltaVik.Globals.Date2SqlStr(Me.DateGuarantee.Value)
                            Else
                                ' With no explicit date, each row's guarantee date is computed by
                                ' the database from that row's own accomcont_Date.
                                sqlStr += ", accomcont_DateGuarantee = DATEADD(DAY, -1 * " + Me.AccomCont.AccomodationRow("accom_DayGuarantee").ToString + ", accomcont_Date)"
                            End If
                        Else
                            ' Switching the guarantee off also clears its date.
                            sqlStr += ", accomcont_Guarantee = 0"
                            sqlStr += ", accomcont_DateGuarantee = NULL"
                        End If
                    End If

                    ' Substring(1) removes the leading comma, leaving a space after SET. The date
                    ' range is inclusive at both ends and limited to the current room type.
                    sqlStr = "UPDATE istAccomodationCont " + _
                        "SET" + sqlStr.Substring(1) + _
                        " WHERE accomcont_Date >= " + CaltaVik.Globals.Date2SqlStr(Me.DateFrom.Value) + _
                        " AND accomcont_Date <= " + CaltaVik.Globals.Date2SqlStr(Me.DateTo.Value) + _
                        " AND accomcont_AccomRoomType_UniId = " + Me.AccomCont.ParentTableCM.Current("accomcont_AccomRoomType_UniId").ToString

                    If Me.Edit_Cont.Checked Then
                        ' A new amount is applied only where bookings do not exceed it. For
                        ' example, Amount 5 with 6 booked gives 1 > 0, so the row is excluded;
                        ' with 5 booked it gives 0, so the row is updated.
                        sqlStr += " AND (accomcont_Booked - " + Me.Amount.Value.ToString + ") <= 0"
                    End If

                    If Me.Edit_B2B.Checked Then
                        ' This compares two form values, not columns, so it is the same for every
                        ' row. For example, Amount 3 and B2B 4 gives "3 >= 4", and then no row
                        ' matches the whole UPDATE.
                        sqlStr += " AND " + Me.Amount.Value.ToString + " >= " + Me.B2B.Value.ToString
                    End If

                    If Me.Edit_B2C.Checked Then
                        sqlStr += " AND " + Me.Amount.Value.ToString + " >= " + Me.B2C.Value.ToString
                    End If

                    ' Unlike Multiply, this branch does not change the parent's local
                    ' istAccomodationCont table.
                    CaltaVik.Globals.ExecuteNonQurey(sqlStr, Nothing, False)

                Case 3 'Delete
                    Dim sqlStr As String
                    ' Rows are switched off with accomcont_SysActive = 0 and a new timestamp
                    ' rather than removed. Days with any bookings keep their rows unchanged.
                    sqlStr = "UPDATE istAccomodationCont SET accomcont_SysActive = 0" + _
                        ", accomcont_ts = GETDATE()" + _
                        " WHERE accomcont_Date >= " + CaltaVik.Globals.Date2SqlStr(Me.DateFrom.Value) + _
                        " AND accomcont_Date <= " + CaltaVik.Globals.Date2SqlStr(Me.DateTo.Value) + _
                        " AND accomcont_AccomRoomType_UniId = " + Me.AccomCont.ParentTableCM.Current("accomcont_AccomRoomType_UniId").ToString + _
                        " AND accomcont_Booked = 0"

                    CaltaVik.Globals.ExecuteNonQurey(sqlStr, Nothing, False)
            End Select

            ' OK is disabled in the Empty state, so this is reached after one of the three actions
            ' has run.
            Me.DialogResult = DialogResult.OK
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' B2B/B2C availability also depends on Cont.Enabled, and DateGuarantee availability on
    ''' Guarantee.Enabled, so a dependent box is usable only when its parent value control is.
    ''' </summary>
    Private Sub ActivateEditBoxes(ByVal Enabled As Boolean)
        Me.Edit_Cont.Enabled = Enabled
        Me.Edit_B2B.Enabled = Enabled And Me.Cont.Enabled
        Me.Edit_B2C.Enabled = Enabled And Me.Cont.Enabled
        Me.Edit_Request.Enabled = Enabled
        Me.Edit_Guarantee.Enabled = Enabled
        Me.Edit_DateGuarantee.Enabled = Enabled And Me.Guarantee.Enabled
        Me.Edit_Active.Enabled = Enabled
    End Sub

    ''' <summary>
    ''' Changing Checked raises each box's CheckedChanged handler, which re-enables or resets the
    ''' matching value control. Edit_DateGuarantee is not set here; Guarantee_CheckedChanged
    ''' controls it.
    ''' </summary>
    Private Sub ModifyEditBoxesState(ByVal Checked As Boolean)
        Me.Edit_Cont.Checked = Checked
        Me.Edit_B2B.Checked = Checked
        Me.Edit_B2C.Checked = Checked
        Me.Edit_Request.Checked = Checked
        Me.Edit_Guarantee.Checked = Checked
        Me.Edit_Active.Checked = Checked
    End Sub

    ''' <summary>
    ''' These indices match the Select Case in OkBTN_Click: 0 = Empty, 1 = Multiply, 2 = Modify, 3 =
    ''' Delete.
    ''' </summary>
    Private Sub Action_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Action.SelectedIndexChanged
        Select Case Me.Action.SelectedIndex
            Case 0 'Empty
                Me.OnEmpty()
            Case 1 'Multiply
                Me.OnMultiply()
            Case 2 'Modify
                Me.OnModify()
            Case 3 'Delete
                Me.OnDelete()
        End Select
    End Sub

    Private Sub Edit_B2B_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Edit_B2B.CheckedChanged
        ' In Multiply mode the value stays disabled because it is copied from the current row. A
        ' disabled value is reset to 0.
        Me.B2B.Enabled = Me.Edit_B2B.Checked And Me.Action.SelectedIndex <> 1
        If Not Me.B2B.Enabled Then
            Me.B2B.Value = 0
        End If
        ' OK is recomputed only in Modify; the other modes set OK directly in their On* methods.
        If Me.Action.SelectedIndex = 2 Then
            Me.ActivateOkBtn()
        End If
    End Sub

    Private Sub Edit_B2C_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Edit_B2C.CheckedChanged
        Me.B2C.Enabled = Me.Edit_B2C.Checked And Me.Action.SelectedIndex <> 1
        If Not Me.B2C.Enabled Then
            Me.B2C.Value = 0
        End If
        If Me.Action.SelectedIndex = 2 Then
            Me.ActivateOkBtn()
        End If
    End Sub

    Private Sub Edit_Request_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Edit_Request.CheckedChanged
        Me.Request.Enabled = Me.Edit_Request.Checked And Me.Action.SelectedIndex <> 1
        If Not Me.Request.Enabled Then
            Me.Request.Checked = False
        End If
        If Me.Action.SelectedIndex = 2 Then
            Me.ActivateOkBtn()
        End If
    End Sub

    Private Sub Edit_Cont_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Edit_Cont.CheckedChanged
        Me.Cont.Enabled = Me.Edit_Cont.Checked And Me.Action.SelectedIndex <> 1
        If Not Me.Cont.Enabled Then
            Me.Cont.Checked = False
        End If
        If Me.Action.SelectedIndex = 2 Then
            Me.ActivateOkBtn()
        End If
    End Sub

    Private Sub Edit_Guarantee_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Edit_Guarantee.CheckedChanged
        Me.Guarantee.Enabled = Me.Edit_Guarantee.Checked And Me.Action.SelectedIndex <> 1
        Me.Edit_DateGuarantee.Enabled = Me.Edit_DateGuarantee.Checked And Me.Guarantee.Checked
        If Not Me.Guarantee.Enabled Then
            Me.Guarantee.Checked = False
        End If
        If Me.Action.SelectedIndex = 2 Then
            Me.ActivateOkBtn()
        End If
    End Sub

    Private Sub Edit_Active_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Edit_Active.CheckedChanged
        Me.Active.Enabled = Me.Edit_Active.Checked And Me.Action.SelectedIndex <> 1
        If Not Me.Active.Enabled Then
            Me.Active.Checked = False
        End If
        If Me.Action.SelectedIndex = 2 Then
            Me.ActivateOkBtn()
        End If
    End Sub

    Private Sub Edit_DateGuarantee_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Edit_DateGuarantee.CheckedChanged
        Me.DateGuarantee.Enabled = Me.Edit_DateGuarantee.Checked And Me.Action.SelectedIndex <> 1
        If Not Me.DateGuarantee.Enabled Then
            Me.DateGuarantee.Value = Nothing
        End If
        If Me.Action.SelectedIndex = 2 Then
            Me.ActivateOkBtn()
        End If
    End Sub

    Private Sub OnMultiply()
        Me.ActivateEditBoxes(False)
        ' This call must come before the values below are loaded. Checking the Edit_ boxes in
        ' Multiply mode runs handlers that disable and zero the value controls.
        Me.ModifyEditBoxesState(True)

        'Adatok beolvasása
        Me.Cont.Checked = Me.AccomCont.ParentTableCM.Current("accomcont_IsCont")
        ' Amount is set after Cont because Cont_CheckedChanged zeroes Amount in Multiply mode.
        Me.Amount.Value = Me.AccomCont.ParentTableCM.Current("accomcont_Amount")
        Me.B2B.Value = Me.AccomCont.ParentTableCM.Current("accomcont_B2B")
        Me.B2C.Value = Me.AccomCont.ParentTableCM.Current("accomcont_B2C")
        Me.Request.Checked = Me.AccomCont.ParentTableCM.Current("accomcont_IsRequest")
        Me.Guarantee.Checked = Me.AccomCont.ParentTableCM.Current("accomcont_Guarantee")
        Me.Active.Checked = Me.AccomCont.ParentTableCM.Current("accomcont_Active")

        Me.OkBTN.Enabled = True
    End Sub

    Private Sub OnDelete()
        Me.ActivateEditBoxes(False)
        Me.ModifyEditBoxesState(False)

        ' Delete's SQL uses none of these values, so they are cleared.
        Me.ClearControls()

        ' OK is enabled unconditionally here; only the Empty state disables it outright.
        Me.OkBTN.Enabled = True
    End Sub

    Private Sub OnModify()
        Me.ActivateEditBoxes(True)
        Me.ModifyEditBoxesState(False)

        Me.ClearControls()

        ' Right after all Edit_ boxes are unchecked, this leaves OK disabled until the user picks
        ' a field.
        Me.ActivateOkBtn()
    End Sub

    Private Sub OnEmpty()
        Me.ActivateEditBoxes(False)
        Me.ModifyEditBoxesState(False)

        Me.ClearControls()

        Me.OkBTN.Enabled = False
    End Sub

    ''' <summary>
    ''' Unchecking Cont here also runs Cont_CheckedChanged, which unchecks Edit_B2B and Edit_B2C.
    ''' </summary>
    Private Sub ClearControls()
        Me.Cont.Checked = False
        Me.Amount.Value = 0
        Me.B2B.Value = 0
        Me.B2C.Value = 0
        Me.Request.Checked = False
        Me.Guarantee.Checked = False
        Me.Active.Checked = False
        Me.DateGuarantee.Value = Nothing
    End Sub

    Public Sub ActivateOkBtn()
        ' Edit_DateGuarantee is not counted because it only refines a Guarantee edit.
        If Me.Edit_Request.Checked Or Me.Edit_Guarantee.Checked Or Me.Edit_Cont.Checked Or Me.Edit_B2C.Checked Or Me.Edit_B2B.Checked Or Me.Edit_Active.Checked Then
            Me.OkBTN.Enabled = True
        Else
            Me.OkBTN.Enabled = False
        End If
    End Sub

    Private Sub Cont_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cont.CheckedChanged
        ' The amount is editable only when Cont is checked outside Multiply; otherwise it is
        ' forced to 0.
        Me.Amount.Enabled = Me.Cont.Checked And Me.Action.SelectedIndex <> 1
        If Not Me.Amount.Enabled Then
            Me.Amount.Value = 0
        End If

        ' Checking Cont meets the Cont-or-Request rule, so both of those errors are cleared.
        ' Unchecking it clears the Amount error, because the zero-amount check applies only to
        ' contingent rows.
        If Me.Cont.Checked Then
            Me.Edit_B2B.Enabled = Me.Action.SelectedIndex <> 1
            Me.Edit_B2C.Enabled = Me.Action.SelectedIndex <> 1

            Me.ErrorProvider1.SetError(Me.Cont, "")
            Me.ErrorProvider1.SetError(Me.Request, "")
        Else
            Me.Edit_B2B.Enabled = False
            Me.Edit_B2C.Enabled = False
            Me.Edit_B2B.Checked = False
            Me.Edit_B2C.Checked = False

            Me.ErrorProvider1.SetError(Me.Amount, "")
        End If
    End Sub

    Private Sub Request_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Request.CheckedChanged
        If Me.Request.Checked Then
            Me.ErrorProvider1.SetError(Me.Cont, "")
            Me.ErrorProvider1.SetError(Me.Request, "")
        End If
    End Sub

    Private Sub Guarantee_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Guarantee.CheckedChanged
        ' Switching the guarantee off unchecks Edit_DateGuarantee, so Modify falls back to the
        ' DATEADD computation or sets the date to NULL.
        Me.Edit_DateGuarantee.Enabled = Me.Guarantee.Checked And Me.Action.SelectedIndex <> 1
        If Not Me.Edit_DateGuarantee.Enabled Then
            Me.Edit_DateGuarantee.Checked = False
        End If
        If Me.Action.SelectedIndex = 2 Then
            Me.ActivateOkBtn()
        End If
    End Sub
End Class
