' Drives a step-by-step booking form through search, transport, accommodation and room-option
' panels, where the visible panel decides which step NextBTN_Click validates and which step
' BackBTN_Click undoes. Next checks the current step's inputs against rows of
' ReservationBookingDS. When they pass, it calls the Show...Panel method for the following step
' with a date window taken from the search fields or from the chosen transport lines. When the
' transport type value is 5, the transport step is skipped in both directions. Going back clears
' the dataset tables that belong to the step being left.
Partial Public Class daldelorReservationBooking
    Inherits CaltaVik.DataForm

    ''' <summary>
    ''' Bound to SelectedRoomView when the accommodation step passes, with its position set to the
    ''' first row; declared WithEvents so handlers in the class can follow its position.
    ''' </summary>
    Private WithEvents AccomContCM As CurrencyManager

    Private Sub NextBTN_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Every failed check of a step is collected before exiting, so the search step flags all
        ' bad fields at once rather than only the first.
        Dim ErrorFound As Boolean = False
        Dim TransportCont As ReservationBookingDS.istTransportContRow
        Dim AccomodationCont As ReservationBookingDS.istAccomodationContRow
        Dim AccomCont() As DataRow
        Dim i As Integer

        If SearchPNL.Visible Then
            ' A SelectedValue of 0 is treated as no choice; each failed field gets a "!" through
            ' ErrorProvider.
            If Organizer_TechId.SelectedValue = 0 Then
                ErrorProvider.SetError(Organizer_TechId, "!")
                ErrorFound = True
            End If

            If Program_UniId.SelectedValue = 0 Then
                ErrorProvider.SetError(Program_UniId, "!")
                ErrorFound = True
            End If

            ' A direction is required unless the transport type value is 5; the check compares the
            ' shown text with the empty placeholder entry.
            If TransportType_UniId.SelectedValue <> 5 And TransportDirection_UniId.Text = "--- Üres ---" Then
                ErrorProvider.SetError(TransportDirection_UniId, "!")
                ErrorFound = True
            End If

            ' At least one traveller of any age group is needed, and all three counters are
            ' flagged together when none is given.
            If Adults.Value = 0 And Children.Value = 0 And Infants.Value = 0 Then
                ErrorProvider.SetError(Adults, "!")
                ErrorProvider.SetError(Children, "!")
                ErrorProvider.SetError(Infants, "!")
                ErrorFound = True
            End If

            If ErrorFound Then
                Exit Sub
            End If

            ' With transport type 5 the transport step is skipped, and if accommodation is
            ' unchecked the click does nothing more. The window runs from DiffrenceFrom days
            ' before the start to Search_Days plus DiffrenceTo days after it, e.g. a start on the
            ' 10th with 2, 7 and 1 gives the 8th to the 18th.
            If TransportType_UniId.SelectedValue = 5 Then
                If Me.AccomSelected.Checked Then
                    ShowAccomodationPanel(Program_UniId.SelectedValue, Search_DateFrom.Value.AddDays(DiffrenceFrom.Value * -1), Search_DateFrom.Value.AddDays(Search_Days.Value + DiffrenceTo.Value))
                End If
            Else
                ShowTransportPanel()
            End If

        ElseIf TransportPNL.Visible Then
            'Szabad férőhely kalkuláció ellen?rz?se
            AccomCont = ReservationBookingDS.istTransportCont.Select("transcont_Selected = 1")
            ' AccomCont is reused here for the selected transport rows. Each row needs free space
            ' for adults plus children, with infants not counted, e.g. 3 adults and 1 child fail
            ' on a line with 3 free places.
            For Each TransportCont In AccomCont
                If TransportCont.transcont_FreeSpace < Adults.Value + Children.Value Then
                    MsgBox(CaltaVik.Globals.GetMessage(315).Replace("#TransportLine#", TransportCont.transline_Number), MsgBoxStyle.Exclamation, Me.Text)
                    Exit Sub
                End If
            Next

            ' The direction index decides which legs need a selected line: 0 needs both outward
            ' and return, 1 only outward, 2 only return.
            Select Case TransportDirection_UniId.SelectedIndex
                Case 0  'Oda-vissza
                    If ReservationBookingDS.istTransportCont.Select("transcont_Selected = 1 AND transline_There = 1").Length = 0 Then ErrorFound = True
                    If ReservationBookingDS.istTransportCont.Select("transcont_Selected = 1 AND transline_Back = 1").Length = 0 Then ErrorFound = True
                Case 1  'Oda
                    If ReservationBookingDS.istTransportCont.Select("transcont_Selected = 1 AND transline_There = 1").Length = 0 Then ErrorFound = True
                Case 2  'Vissza
                    If ReservationBookingDS.istTransportCont.Select("transcont_Selected = 1 AND transline_Back = 1").Length = 0 Then ErrorFound = True
            End Select

            If ErrorFound Then
                MsgBox(CaltaVik.Globals.GetMessage(266), MsgBoxStyle.Exclamation, Me.Text)
                Exit Sub
            End If

            ' Accommodation starts when the outward line arrives and ends when the return line
            ' leaves; a one-way trip takes the other end from the search window. Indexing with (0)
            ' cannot miss because the leg checks above already passed.
            If AccomSelected.Checked Then
                Select Case TransportDirection_UniId.SelectedIndex
                    Case 0  'Oda-vissza
                        ShowAccomodationPanel(Program_UniId.SelectedValue, ReservationBookingDS.istTransportCont.Select("transcont_Selected = 1 AND transline_There = 1")(0)("transcont_DateTimeTo"), ReservationBookingDS.istTransportCont.Select("transcont_Selected = 1 AND transline_Back = 1")(0)("transcont_DateTimeFrom"))

                    Case 1 'Oda
                        ShowAccomodationPanel(Program_UniId.SelectedValue, ReservationBookingDS.istTransportCont.Select("transcont_Selected = 1 AND transline_There = 1")(0)("transcont_DateTimeTo"), Search_DateFrom.Value.AddDays(Search_Days.Value + DiffrenceTo.Value))

                    Case 2  'Vissza
                        ShowAccomodationPanel(Program_UniId.SelectedValue, Search_DateFrom.Value.AddDays(DiffrenceFrom.Value * -1), ReservationBookingDS.istTransportCont.Select("transcont_Selected = 1 AND transline_Back = 1")(0)("transcont_DateTimeFrom"))

                End Select
            End If

        ElseIf AccomodationPNL.Visible = True Then
            Dim CurrentDateTo As Date
            Dim RoomTypeFilter() As Integer
            Dim RoomTypeFilterCount As Integer
            Dim DtRoomCount As DataRowView

            ' At least one room row must be chosen before the per-row checks run.
            If SelectedRoomView.Count = 0 Then
                MsgBox(CaltaVik.Globals.GetMessage(268), MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, Me.Text)
                Exit Sub
            End If

            'Szabad fărhely ellenărzés
            AccomCont = ReservationBookingDS.istAccomodationCont.Select("accomcont_Selected = 1")
            ' Each selected row must have enough free rooms for its amount, a guarantee date not
            ' before today, and a nonzero amount.
            For Each AccomodationCont In AccomCont
                If AccomodationCont.accomcont_Free < AccomodationCont.accomcont_Amount Then
                    MsgBox(CaltaVik.Globals.GetMessage(316).Replace("#AccomodationCont#", AccomodationCont.roomtype_Name), MsgBoxStyle.Exclamation, Me.Text)
                    Exit Sub
                End If

                ' This query covers all selected rows, so it gives the same answer on every pass
                ' of the loop.
                If ReservationBookingDS.istAccomodationCont.Select("accomcont_Selected = 1 AND accomcont_DateGuarantee < " & CaltaVik.Globals.Date2SqlStr(ToDay)).Length > 0 Then
                    MsgBox(CaltaVik.Globals.GetMessage(322), MsgBoxStyle.Exclamation, Me.Text)
                    Exit Sub
                End If

                If AccomodationCont.accomcont_Amount = 0 And AccomodationCont.accomcont_Selected Then
                    MsgBox(CaltaVik.Globals.GetMessage(317), MsgBoxStyle.Exclamation, Me.Text)
                    Exit Sub
                End If

                ' Builds the distinct room type ids of the view, seeded with the first row's id
                ' and grown by one slot for each new id.
                ReDim RoomTypeFilter(0)
                RoomTypeFilter(0) = CInt(SelectedRoomView(0)("accomroomtype_UniId"))
                For Each DtRoomCount In SelectedRoomView
                    If Array.IndexOf(RoomTypeFilter, DtRoomCount("accomroomtype_UniId")) = -1 Then
                        ReDim Preserve RoomTypeFilter(RoomTypeFilter.Length)
                        RoomTypeFilter(RoomTypeFilter.Length - 1) = CInt(DtRoomCount("accomroomtype_UniId"))
                    End If
                Next

                For RoomTypeFilterCount = 0 To RoomTypeFilter.Length - 1
                    ' The filter stays on the view, so the rows of each room type are checked on
                    ' their own.
                    SelectedRoomView.RowFilter = "accomcont_Selected = 1 AND accomroomtype_UniId = " & RoomTypeFilter(RoomTypeFilterCount).ToString
                    If TransportType_UniId.SelectedValue <> 5 Then
                        ' For a round trip with transport, the first row of this type must start
                        ' no later than the accommodation start, and the last row must end no
                        ' earlier than its end, judged by the view's current row order.
                        If TransportDirection_UniId.SelectedIndex = 0 Then
                            'Dátum egyezés ellenőrzése
                            If SelectedRoomView(0)("accomcont_DateFrom") > Accom_DateFrom.Value Then
                                MsgBox(CaltaVik.Globals.GetMessage(264), MsgBoxStyle.Exclamation, Me.Text)
                                Exit Sub
                            ElseIf SelectedRoomView(SelectedRoomView.Count - 1)("accomcont_DateTo") < Accom_DateTo.Value Then
                                MsgBox(CaltaVik.Globals.GetMessage(264), MsgBoxStyle.Exclamation, Me.Text)
                                Exit Sub
                            End If
                        End If
                    End If

                    ' Rows of one type must chain without gaps or overlaps: each DateFrom must
                    ' equal the previous DateTo, e.g. 1st–3rd then 3rd–5th passes, while 1st–3rd
                    ' then 4th–5th shows message 265.
                    CurrentDateTo = SelectedRoomView(0)("accomcont_DateFrom")

                    For i = 0 To SelectedRoomView.Count - 1
                        If SelectedRoomView(i)("accomcont_DateFrom") = CurrentDateTo Then
                            CurrentDateTo = SelectedRoomView(i)("accomcont_DateTo")
                        Else
                            MsgBox(CaltaVik.Globals.GetMessage(265), MsgBoxStyle.Exclamation, Me.Text)
                            Exit Sub
                        End If
                    Next
                Next
            Next

            ' Read while the last room-type filter is still set, so it counts only that type's
            ' rows.
            TurnCount = SelectedRoomView.Count

            ' Restores the view to all selected rows before binding it for the room-option step.
            SelectedRoomView.RowFilter = "accomcont_Selected = 1"

            AccomContCM = Me.BindingContext(SelectedRoomView)
            If AccomContCM.Count > 0 Then AccomContCM.Position = 0

            ' With a single room, all adults and children are written into it; infants are not.
            If SelectedRoomView.Count = 1 Then
                SelectedRoomView(0)("Adult") = Adults.Value
                SelectedRoomView(0)("Child") = Children.Value
            End If
            ShowRoomOptionPanel()
        End If
    End Sub

    'Fv. csak a látványhoz.
    Private Sub BackBTN_Click(ByVal sender As Object, ByVal e As System.EventArgs)

        ' From transport the form returns to search and drops the loaded transport rows.
        If TransportPNL.Visible = True Then
            BookingBTN.Visible = False
            NextBTN.Visible = True
            BackBTN.Visible = False
            TransportPNL.Visible = False
            Me.AccomodationPNL.Visible = False
            SearchPNL.Visible = True
            Me.Text = "Foglalás - Keresés"
            ReservationBookingDS.istTransportCont.Rows.Clear()

        ElseIf AccomodationPNL.Visible = True Then
            ' With transport type 5 the transport step was never shown, so back goes straight to
            ' search; otherwise it goes to transport and keeps its rows. Both paths drop the
            ' accommodation rows.
            If TransportType_UniId.SelectedValue = 5 Then
                BookingBTN.Visible = False
                NextBTN.Visible = True
                BackBTN.Visible = False
                TransportPNL.Visible = False
                Me.AccomodationPNL.Visible = False
                SearchPNL.Visible = True
                Me.Text = "Foglalás - Keresés"
                ReservationBookingDS.istAccomodation.Rows.Clear()
                ReservationBookingDS.istAccomodationCont.Rows.Clear()
            Else
                BookingBTN.Visible = False
                NextBTN.Visible = True
                BackBTN.Visible = True
                TransportPNL.Visible = True
                Me.AccomodationPNL.Visible = False
                SearchPNL.Visible = False
                Me.Text = "Foglalás - Közlekedés"
                ReservationBookingDS.istAccomodation.Rows.Clear()
                ReservationBookingDS.istAccomodationCont.Rows.Clear()
            End If
        ElseIf RoomOptionPanel.Visible = True Then
            ' Returning from room options to accommodation also clears the BirthDate rows.
            BookingBTN.Visible = False
            NextBTN.Visible = True
            BackBTN.Visible = True
            TransportPNL.Visible = False
            Me.AccomodationPNL.Visible = True
            RoomOptionPanel.Visible = False
            Me.SearchPNL.Visible = False
            Me.Text = "Foglalás - Szállás"
            ReservationBookingDS.BirthDate.Rows.Clear()
        End If
    End Sub

End Class
