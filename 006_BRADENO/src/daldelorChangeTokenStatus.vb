Imports System.Data.SqlClient

''' <summary>
''' Sets the status of a run of travel vouchers at once: every voucher whose number lies between
''' the two numbers given (both included; one number alone changes that voucher) gets the chosen
''' status.
''' </summary>
Public Class daldelorChangeTokenStatus

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub daldelorChangeTokenStatus_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        StatusCB.DataSource = CaltaVik.Globals.ExecuteReader("SELECT tokenstat_UniId, tokenstat_Name FROM istTokenStatus ORDER BY tokenstat_UniId", Nothing, Nothing, False, Nothing, -1)
        StatusCB.DisplayMember = "tokenstat_Name"
        StatusCB.ValueMember = "tokenstat_UniId"
    End Sub

    ''' <summary>Changes the vouchers in the range and returns how many were changed.</summary>
    Public Function ChangeStatus(ByVal numberFrom As String, ByVal numberTo As String, ByVal tokenstat_UniId As Integer) As Integer
        If numberTo = "" Then numberTo = numberFrom
        Dim conn As New SqlConnection(CaltaVik.Globals.ConnectionString)
        Dim cmd As New SqlCommand("UPDATE istTokenDetail SET tokendet_tokenstat_UniId = @tokenstat_UniId " & _
            "WHERE tokendet_Number >= @NumberFrom AND tokendet_Number <= @NumberTo", conn)
        cmd.Parameters.Add("@tokenstat_UniId", SqlDbType.Int).Value = tokenstat_UniId
        cmd.Parameters.Add("@NumberFrom", SqlDbType.NVarChar, 50).Value = numberFrom
        cmd.Parameters.Add("@NumberTo", SqlDbType.NVarChar, 50).Value = numberTo
        Try
            conn.Open()
            Return cmd.ExecuteNonQuery()
        Finally
            conn.Close()
        End Try
    End Function

    Private Sub SetBTN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SetBTN.Click
        If Trim(FromTB.Text) = "" Or StatusCB.SelectedIndex < 0 Then
            MsgBox("Adja meg az utalvány sorszámát és az új állapotot!", MsgBoxStyle.Exclamation, Me.Text)
            Exit Sub
        End If
        Dim n As Integer = ChangeStatus(Trim(FromTB.Text), Trim(ToTB.Text), CInt(StatusCB.SelectedValue))
        MsgBox(n.ToString & " utalvány állapota módosult.", MsgBoxStyle.Information, Me.Text)
        If n > 0 Then Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

End Class
