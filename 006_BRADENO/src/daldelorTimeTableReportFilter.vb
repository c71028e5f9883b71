''' <summary>
''' Modal filter dialog for a report: loading lists active users plus an extra row with id 0,
''' preselects the constructor's user id and may lock the combo, while OK copies the chosen date and
''' user id into the public Out_ fields for the caller to read after DialogResult OK.
''' </summary>
Public Class daldelorTimeTableReportFilter

    Public Sub New(ByVal UserTechId As Integer, ByVal UserComboEnabled As Boolean)
        MyBase.New()

        ' Only stored here, because the combo is bound and the values applied in the Load handler.
        _UserTechId = UserTechId
        _UserComboEnabled = UserComboEnabled

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private _UserTechId As Integer
    Private _UserComboEnabled As Boolean

    Public Out_FilterDate As Date
    Public Out_FilterUserTechId As String

    Private Sub daldelorTimeTableReportFilter_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim dr As DataRow

        FilterDate.Value = Now()

        Dim dt As DataTable = New DataTable
        CaltaVik.Globals.ExecuteReader("SELECT user_TechId, user_Name FROM istUser WHERE user_sysactive=1 ORDER BY user_Name", Nothing, dt, False, Nothing, -1)

        ' Added after the query, so this id 0 row sits at the end of the list rather than in name
        ' order.
        dr = dt.NewRow
        dr.Item("user_TechId") = 0
        dr.Item("user_Name") = "--- Összes ---"
        dt.Rows.Add(dr)
        dt.AcceptChanges()

        UserTechIdCombo.DataSource = dt
        UserTechIdCombo.DisplayMember = "user_Name"
        UserTechIdCombo.ValueMember = "user_TechId"
        UserTechIdCombo.SelectedValue = _UserTechId
        UserTechIdCombo.Enabled = _UserComboEnabled

    End Sub

    Private Sub OKBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKBTN.Click
        Me.DialogResult = DialogResult.OK

        Out_FilterDate = FilterDate.Value
        ' The selected id is handed back as text, so the extra row yields "0".
        Out_FilterUserTechId = UserTechIdCombo.SelectedValue.ToString

        Me.Close()

    End Sub

    Private Sub CancelBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelBTN.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()

    End Sub

End Class
