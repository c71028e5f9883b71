' Windows form bound to BrokerageZoneNameDA through the brokzonename_name field, driven entirely
' by events from CaltaVik.DataForm: initialization sets navigation buttons and the data source,
' and state changes move focus to the name field.
Partial Public Class daldelorBrokerageZoneName
    Inherits CaltaVik.DataForm

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub daldelorBrokerageZoneName__InitializeDataForm() Handles MyBase._InitializeDataForm
        SetNaviButtons(True, True, True, True, False, False, True)
        SetParentDataSource(BrokerageZoneNameDA, "brokzonename_name", "")
    End Sub

    Private Sub daldelorBrokerageZoneName__FormStateChanged(ByVal Sender As System.Object, ByVal e As CaltaVik.EventArgs.FormStateChangedEventArg) Handles MyBase._FormStateChanged
        Select Case FormState
            ' Edit and empty states put the cursor in the name field; the new state does nothing
            ' here.
            Case CaltaVik.Enums.FormStates.lsEdit, CaltaVik.Enums.FormStates.lsEmpty
                c_brokzonename_name.Focus()
            Case CaltaVik.Enums.FormStates.lsNew
        End Select
    End Sub

    Private Sub daldelorBrokerageZoneName__Delete(ByVal Sender As System.Object, ByVal e As CaltaVik.EventArgs.DeleteEventArg) Handles MyBase._Delete
        ' Supplies the delete confirmation text from message 123 via CaltaVik.Globals.GetMessage.
        e.ConfirmMessage = CaltaVik.Globals.GetMessage(123)
    End Sub

End Class
