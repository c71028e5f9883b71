''' <summary>
''' A dialog for choosing which office to view: one active office of the current center, or all
''' offices. On load it reads the center's active offices into the list box and preselects the
''' choice already stored in the shared fields of daldelorMain. Set writes the new choice back to
''' those fields, while Cancel closes without changing them. A failure while loading is wrapped in
''' CollectOfficesException, which logs itself and carries the query text.
''' </summary>
Public Class daldelorSetOffice
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Public connection As SqlClient.SqlConnection

    Private Sub istSetOffice_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim dt As DataTable
        ' The placeholder lets the exception report something even when the failure happens before
        ' the query is built.
        Dim SQLcmd As String = "No SQL command executed yet."
        Try
            connection = New SqlClient.SqlConnection(CaltaVik.Globals.ConnectionString)
            SQLcmd = "SELECT office_TechId, office_Name FROM istOffice WHERE office_SysActive = 1 AND office_center_TechId = " & daldelorMain.CenterTechID.ToString & " ORDER BY office_Name"
            dt = CaltaVik.Globals.ExecuteReader(SQLcmd, connection, Nothing, False, Nothing, -1)
            OfficeNameLB.DataSource = dt
            OfficeNameLB.DisplayMember = "office_Name"
            OfficeNameLB.ValueMember = "office_TechId"
            ' An office id of zero stands for all offices; checking AllOffice also disables the
            ' list through its CheckedChanged handler.
            If daldelorMain.OfficeTechId_View = 0 Then
                AllOffice.Checked = True
            Else
                OfficeNameLB.SelectedValue = daldelorMain.OfficeTechId_View
            End If
        Catch ex As Exception
            Throw New CollectOfficesException(SQLcmd, ex)
        End Try
    End Sub

    Private Sub SetBTN_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SetBTN.Click
        ' DialogResult is set before Close so that the caller sees OK, while Cancel leaves the
        ' default result.
        DialogResult = Windows.Forms.DialogResult.OK
        If AllOffice.Checked Then
            daldelorMain.OfficeTechId_View = 0
            daldelorMain.OfficeName_View = "Összes iroda"
        Else
            ' SelectedValue is the bound office_TechId, and SelectedItem is the bound row, so its
            ' office_Name is read directly.
            daldelorMain.OfficeTechId_View = CInt(OfficeNameLB.SelectedValue)
            daldelorMain.OfficeName_View = CStr(OfficeNameLB.SelectedItem.Item("office_Name"))
        End If
        Me.Close()
    End Sub
    Private Sub CancelBTN_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CancelBTN.Click
        Me.Close()
    End Sub

    Private Sub AllOffice_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AllOffice.CheckedChanged
        OfficeNameLB.Enabled = Not AllOffice.Checked
    End Sub

    Public Class CollectOfficesException
        Inherits daldelorMain.BradeNoException
        Public Sub New(ByVal sqlcmd As String, ByVal ex As Exception)
            MyBase.New("daldelorSetOffice", sqlcmd & System.Environment.NewLine & ex.ToString, "Hiba történt az irodák összegyujtése során.", ex)
            ' Each instance is logged when it is constructed, before it is thrown.
            CaltaVik.Globals.Log(Me)
        End Sub
    End Class
End Class
