' Opens related forms in the MDI parent and switches input controls on or off from the current row
' of ParentTableCM and the form state. The airline form is built by reflection from another
' assembly at run time. The helper methods read client_trag_UniId and client_Delivered from the
' current record, so most of them expect a current row.
Imports System.Data.SqlClient

Partial Public Class daldelorClient
    Inherits CaltaVik.DataForm

    Private Sub Airline_MenuItem_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles Airline_MenuItem.Click
        Dim d As CaltaVik.DataForm
        ' Loads the "Reservation" assembly by name and passes 0 and FormTypes.Insert to the form's
        ' constructor; Assembly.Load throws if that assembly cannot be found.
        d = CType(System.Reflection.Assembly.Load("Reservation").CreateInstance("Reservation.daldelorAirline", False, System.Reflection.BindingFlags.Default, Nothing, New Object() {0, CaltaVik.Enums.FormTypes.Insert}, Nothing, Nothing), CaltaVik.DataForm)
        Me.MdiParent.FormBirth(d, Me)
    End Sub
#Region "UI"
    Private Sub BrokerageZoneBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BrokerageZoneBTN.Click
        Dim d As daldelorBrokerageZone
        ' The brokerage zone form is keyed to the current row's client_TechId and opened in Browse
        ' mode.
        d = New daldelorBrokerageZone(ParentTableCM.Current("client_TechId"), CaltaVik.Enums.FormTypes.Browse)
        d.Text = "Jutaléksávok"
        Me.MdiParent.FormBirth(d, Me)
    End Sub

    Private Sub client_CustomDeadline_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles client_CustomDeadline.CheckedChanged
        ' The day count is editable only in Edit or Insert state with the box ticked, e.g. Edit
        ' and unticked gives False.
        client_CustomDeadlineDays.Enabled = ((FormState = CaltaVik.Enums.FormStates.Edit) Or _
                                            (FormState = CaltaVik.Enums.FormStates.Insert)) And client_CustomDeadline.Checked
    End Sub

    Private Sub SetBookingCodeTextBoxEnabled()
        If client_Client.Checked Then
            c_client_ClientBookingCode.Enabled = True
        Else
            c_client_ClientBookingCode.Enabled = False
        End If
        If client_Supplier.Checked Then
            c_client_SupplierBookingCode.Enabled = True
        Else
            c_client_SupplierBookingCode.Enabled = False
        End If
    End Sub
    Private Sub SetBrokerageZoneBTNState()
        If ParentTableCM.Position > -1 Then
            ' Position -1 means there is no current row; otherwise a positive client_trag_UniId
            ' enables the button.
            BrokerageZoneBTN.Enabled = ParentTableCM.Current("client_trag_UniId") > 0
        Else
            BrokerageZoneBTN.Enabled = False
        End If
    End Sub

    Private Sub SetOfficeCheckBox()
        ' With no rows the check box keeps whatever state it had.
        If ParentTableCM.Count > 0 Then
            If ParentTableCM.Current.Item("client_trag_UniId") > 0 Then
                OfficeCHB.Checked = True
            Else
                OfficeCHB.Checked = False
            End If
        End If
    End Sub

    Private Sub SetTravelAgencyFields()
        ' Unlike the other helpers this has no row check, so it needs a current record.
        c_client_Name.Enabled = Not ParentTableCM.Current.Item("client_trag_UniId") > 0
        client_country_UniId.Enabled = Not ParentTableCM.Current.Item("client_trag_UniId") > 0
    End Sub

    Private Sub CheckClientDelivered()
        ' AndAlso skips the comparison when the value is DBNull, which the comparison could not
        ' handle.
        If Not IsDBNull(CType(ParentTableCM.Current, DataRowView)("client_Delivered")) _
        AndAlso CType(ParentTableCM.Current, DataRowView)("client_Delivered") = True Then
            Me.c_client_KeepBookingClientCode.Tag = ""
            Me.c_client_KeepBookingClientCode.Enabled = False

        Else
            ' Only the Tag is set here; Enabled is left as it was.
            Me.c_client_KeepBookingClientCode.Tag = "INPUT"
        End If
    End Sub

#End Region

End Class
