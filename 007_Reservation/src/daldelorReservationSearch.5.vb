' Drives a reservation search form's panel switching, search-type selection and service price
' filtering. The Back button returns from the accommodation view to the search view and empties
' the search-result and reservation-detail tables. Moving through the program services refilters
' the price view to the current service and decides whether one grid column can be edited. A
' refresh also empties the reservation-detail tables.
Imports CaltaVik
Imports CaltaVik.Globals

Partial Public Class daldelorReservationSearch
    Inherits DataForm

#Region " Windows Form Designer generated code "

#End Region

#Region " Private variables "
#End Region

    Private Sub BackBTN_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BackBTN.Click
        ' Acts only while the accommodation view is shown; otherwise a click changes nothing.
        If AccomodationPNL.Visible Then
            SearchModePNL.Visible = True
            SearchPNL.Visible = True
            InfoPNL.Visible = False
            AccomodationPNL.Visible = False
            ReservationCB.Visible = False
            MoreTurnCB.Visible = False
            ' Clearing these tables after hiding the panels leaves the next search starting with
            ' no stale stages, accommodations, turns, services or detail rows.
            ReservationSearchDS.isvTransportStage.Rows.Clear()
            ReservationSearchDS.istAccom.Rows.Clear()
            ReservationSearchDS.istTurn.Rows.Clear()
            ReservationSearchDS.istProgramService.Rows.Clear()
            ReservationDS.istReservationDetail.Rows.Clear()
            ReservationDS.istReservationDetailCont.Rows.Clear()
        End If
    End Sub

    Private Sub Reservation()
        Dim MyView As New DataView, _
        RowView As DataRowView
        MyView.Table = ReservationSearchDS.istProgramService
        ' Keeps a service row if it has a positive amount, is required, or is selected.
        MyView.RowFilter = "Amount > 0 OR progserv_Required = 1 OR Selected = 1"
        For Each RowView In MyView
            If RowView("accom_UniId") <> 0 Then
            End If
        Next
    End Sub

    Private Sub SearchType_Changed(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged, RadioButton5.CheckedChanged, RadioButton1.CheckedChanged, RadioButton2.CheckedChanged
        If Not ParentTableCM Is Nothing Then
            ' The tab index of the radio button that raised the event becomes the search type
            ' value.
            ParentTableCM.Current.Item("Search_Type") = sender.Tabindex
        End If
    End Sub

    Private Sub ProgServCM_PositionChanged(ByVal Sender As Object, ByVal e As System.EventArgs) Handles ProgServCM.PositionChanged
        If ProgServCM.Count > 0 Then
            ' For price rule 1 a price row must match the service's date range exactly; for any
            ' other rule its range only has to cover the service's range.
            ServicePriceView.RowFilter = "progserv_UniId = " & ProgServCM.Current("progserv_UniId").ToString & " AND ((servrule_UniId <> 1 AND servprice_DateFrom <= " & Date2SqlStr(ProgServCM.Current("servprice_DateFrom")) & " AND servprice_DateTo >= " & Date2SqlStr(ProgServCM.Current("servprice_DateTo")) & ") OR servrule_UniId = 1 AND servprice_DateFrom = " & Date2SqlStr(ProgServCM.Current("servprice_DateFrom")) & " AND servprice_DateTo = " & Date2SqlStr(ProgServCM.Current("servprice_DateTo")) & ")"
            ' Column 4 is editable only when the current service has an accommodation id above
            ' zero.
            If ProgServCM.Current("accom_UniId") > 0 Then
                ProgServGrid.TableStyles(0).GridColumnStyles(4).ReadOnly = False
            Else
                ProgServGrid.TableStyles(0).GridColumnStyles(4).ReadOnly = True
            End If
        End If
    End Sub

    Private Sub daldelorReservationSearch__Refresh(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.InsertEventArg) Handles Me._Refresh

        ReservationDS.istReservationDetail.Rows.Clear()
        ReservationDS.istReservationDetailCont.Rows.Clear()

    End Sub

End Class
