''' <summary>
''' Edits the brokerage zone rows of one client in a data form whose records come from
''' BrokerageZoneDA, filtered by the client id given to the constructor. The base form raises
''' _InitializeDataForm, which sets up the zone lookup and the data source. Load then reads the
''' client name for the caption, and _AddNew copies both the id and the name into each new row.
''' _Save rejects a row with no zone chosen, and for new or copied rows it also rejects a zone this
''' client already has active; it then copies the chosen zone's display text into the row. The
''' commission box accepts only numbers whose magnitude is at most 999.99.
''' </summary>
Public Class daldelorBrokerageZone
    Inherits CaltaVik.DataForm
    ''' <summary>
    ''' Client id that scopes both the select parameter and the duplicate check; it stays 0 when the
    ''' parameterless constructor is used.
    ''' </summary>
    Private brokzone_client_TechId As Int32
    Private client_Name As String

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

    ''' <summary>
    ''' Passes 0 as the base record id; the client id is stored for the handlers that filter, check
    ''' and fill rows.
    ''' </summary>
    Public Sub New(ByVal ClientTechId As Int32, ByVal FormType As CaltaVik.Enums.FormTypes)
        MyBase.New(0, FormType)
        brokzone_client_TechId = ClientTechId

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

    Private Sub daldelorBrokerageZone__InitializeDataForm() Handles MyBase._InitializeDataForm
        SetNaviButtons(True, True, True, True, False, False, True)
        ' Loads only active zone names, sorted by name, into the table that backs the zone
        ' selector.
        AddAssistantView("Select brokzonename_UniId, brokzonename_Name FROM istBrokerageZoneName WHERE brokzonename_SysActive = 1 ORDER BY brokzonename_Name", BrokerageZoneDS.istBrokerageZoneName, "--- Üres ---", 1)
        SetParentDataSource(BrokerageZoneDA, "", "")
        ' Restricts the parent query to this client's rows.
        BrokerageZoneDA.SelectCommand.Parameters("@client_TechId").Value = brokzone_client_TechId
    End Sub

    Private Sub daldelorBrokerageZone_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' If the query returns Nothing, the cast gives Nothing and the caption ends with an empty
        ' name part.
        client_Name = CType(CaltaVik.Globals.ExecuteScalar("SELECT client_Name FROM istClient WHERE client_sysactive=1 AND client_TechId=" & brokzone_client_TechId.ToString, Nothing, False), String)
        Me.Text = Me.Text & " - " & client_Name
    End Sub

    Private Sub daldelorBrokerageZone__FormStateChanged(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.FormStateChangedEventArg) Handles MyBase._FormStateChanged
        Select Case Me.FormState
            Case CaltaVik.Enums.FormStates.NewRecord, CaltaVik.Enums.FormStates.CopyRecord
                Me.n_brokzone_brokzonename_UniId.Focus()
            Case CaltaVik.Enums.FormStates.Idle
                Me.ErrorProvider.SetError(Me.n_brokzone_brokzonename_UniId, "")
        End Select
    End Sub

    Private Sub daldelorBrokerageZone__Save(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.SaveEventArg) Handles MyBase._Save
        ' A selected value of 0 means no zone was chosen, so the save is cancelled with an error
        ' on the selector.
        If Me.n_brokzone_brokzonename_UniId.SelectedValue = 0 Then
            Me.ErrorProvider.SetError(Me.n_brokzone_brokzonename_UniId, CaltaVik.Globals.GetMessage(308))
            e.Cancel = True
            Exit Sub
        End If

        ' The duplicate check runs only for new and copied records and counts only active rows of this
        ' partner.
        If Me.FormState = CaltaVik.Enums.FormStates.NewRecord OrElse Me.FormState = CaltaVik.Enums.FormStates.CopyRecord Then
            If CaltaVik.Globals.ExecuteScalar("SELECT brokzone_UniId FROM istBrokerageZone WHERE brokzone_sysactive=1 AND brokzone_client_TechId=" & brokzone_client_TechId.ToString & " AND brokzone_brokzonename_UniId=" & Me.n_brokzone_brokzonename_UniId.SelectedValue.ToString, Nothing, False) IsNot Nothing Then
                Me.ErrorProvider.SetError(Me.n_brokzone_brokzonename_UniId, CaltaVik.Globals.GetMessage(307))
                e.Cancel = True
                Exit Sub
            End If
        End If

        ' Copies the selector's shown text into the row's name column next to the chosen id.
        Me.ParentTableCM.Current.Item("brokzonename_Name") = Me.n_brokzone_brokzonename_UniId.Text
    End Sub

    Private Sub daldelorBrokerageZone__Delete(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.DeleteEventArg) Handles MyBase._Delete
        e.ConfirmMessage = CaltaVik.Globals.GetMessage(122)
    End Sub

    Private Sub daldelorBrokerageZone__AddNew() Handles MyBase._AddNew

        ' A new row gets the owning client's id and name, and Refresh pushes them to the bound
        ' controls.
        Me.ParentTableCM.Current("brokzone_client_TechId") = Me.brokzone_client_TechId
        Me.ParentTableCM.Current("client_Name") = Me.client_Name
        Me.ParentTableCM.Refresh()
    End Sub

    Private Sub brokzone_comission_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles brokzone_comission.Validated
        ' Runs only after Validating has passed, so the text is numeric; for example "12.5" is
        ' stored as 12.5.
        Me.ParentTableCM.Current("brokzone_Comission") = CType(brokzone_comission.Text, Double)
    End Sub

    Private Sub brokzone_comission_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles brokzone_comission.Validating
        ' For example, "1000" fails because 1000 > 999.99, while "-999.99" passes.
        If Not IsNumeric(brokzone_comission.Text) OrElse Math.Abs(CDbl(brokzone_comission.Text)) > 999.99 Then
            e.Cancel = True
        End If
    End Sub
End Class
