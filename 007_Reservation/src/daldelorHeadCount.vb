Imports System.Data.SqlClient

''' <summary>
''' "Létszám kontingens": the named head-count contingents (istHeadCount) that program services
''' point at through progserv_headcount_UniId.
''' </summary>
Public Class daldelorHeadCount
    Inherits CaltaVik.DataForm

    Friend WithEvents HeadCountDA As SqlDataAdapter
    Friend WithEvents HeadCount As System.Windows.Forms.ListBox
    Friend WithEvents c_headcount_Name As System.Windows.Forms.TextBox

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        Me.HeadCount = New System.Windows.Forms.ListBox
        Me.c_headcount_Name = New System.Windows.Forms.TextBox
        Me.HeadCountDA = New SqlDataAdapter
        Me.SuspendLayout()
        '
        'ParentView
        '
        Me.ParentView.Table = New DataTable("istHeadCount")
        '
        'HeadCount
        '
        Me.HeadCount.Location = New System.Drawing.Point(8, 8)
        Me.HeadCount.Name = "HeadCount"
        Me.HeadCount.Size = New System.Drawing.Size(208, 303)
        Me.HeadCount.TabIndex = 0
        '
        'c_headcount_Name
        '
        Me.c_headcount_Name.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(225, Byte))
        Me.c_headcount_Name.Location = New System.Drawing.Point(8, 320)
        Me.c_headcount_Name.MaxLength = 50
        Me.c_headcount_Name.Name = "c_headcount_Name"
        Me.c_headcount_Name.Size = New System.Drawing.Size(208, 20)
        Me.c_headcount_Name.TabIndex = 1
        Me.c_headcount_Name.Tag = "INPUT"
        '
        'HeadCountDA
        '
        Me.HeadCountDA.SelectCommand = New SqlCommand("[istHeadCountSP_Select]")
        Me.HeadCountDA.SelectCommand.CommandType = CommandType.StoredProcedure
        Me.HeadCountDA.InsertCommand = New SqlCommand("[istHeadCountSP_Insert]")
        Me.HeadCountDA.InsertCommand.CommandType = CommandType.StoredProcedure
        Me.HeadCountDA.InsertCommand.Parameters.Add(New SqlParameter("@headcount_SysActive", SqlDbType.Bit, 1, "headcount_SysActive"))
        Me.HeadCountDA.InsertCommand.Parameters.Add(New SqlParameter("@headcount_Name", SqlDbType.NVarChar, 50, "headcount_Name"))
        Me.HeadCountDA.UpdateCommand = New SqlCommand("[istHeadCountSP_Update]")
        Me.HeadCountDA.UpdateCommand.CommandType = CommandType.StoredProcedure
        Me.HeadCountDA.UpdateCommand.Parameters.Add(New SqlParameter("@headcount_SysActive", SqlDbType.Bit, 1, "headcount_SysActive"))
        Me.HeadCountDA.UpdateCommand.Parameters.Add(New SqlParameter("@headcount_Name", SqlDbType.NVarChar, 50, "headcount_Name"))
        Me.HeadCountDA.UpdateCommand.Parameters.Add(New SqlParameter("@Original_headcount_UniId", SqlDbType.Int, 4, ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "headcount_UniId", DataRowVersion.Original, Nothing))
        Me.HeadCountDA.UpdateCommand.Parameters.Add(New SqlParameter("@headcount_UniId", SqlDbType.Int, 4, "headcount_UniId"))
        Me.HeadCountDA.DeleteCommand = New SqlCommand("[istHeadCountSP_Delete]")
        Me.HeadCountDA.DeleteCommand.CommandType = CommandType.StoredProcedure
        Me.HeadCountDA.DeleteCommand.Parameters.Add(New SqlParameter("@Original_headcount_UniId", SqlDbType.Int, 4, ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "headcount_UniId", DataRowVersion.Original, Nothing))
        '
        'daldelorHeadCount
        '
        Me.ClientSize = New System.Drawing.Size(226, 350)
        Me.Controls.Add(Me.c_headcount_Name)
        Me.Controls.Add(Me.HeadCount)
        Me.Name = "daldelorHeadCount"
        Me.Text = "Létszám kontingens"
        Me.ResumeLayout(False)
    End Sub

    Private Sub daldelorHeadCount__InitializeDataForm() Handles MyBase._InitializeDataForm
        SetNaviButtons(True, True, True, True, False, False, True)
        SetParentDataSource(HeadCountDA, "headcount_Name", "")
        ParentView.Table.Columns("headcount_SysActive").DefaultValue = True
        HeadCount.DataSource = ParentView
        HeadCount.DisplayMember = "headcount_Name"
        HeadCount.ValueMember = "headcount_UniId"
        c_headcount_Name.DataBindings.Add(New System.Windows.Forms.Binding("Text", ParentView, "headcount_Name"))
    End Sub

    Private Sub daldelorHeadCount__FormStateChanged(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.FormStateChangedEventArg) Handles MyBase._FormStateChanged
        Select Case FormState
            Case CaltaVik.Enums.FormStates.Insert, CaltaVik.Enums.FormStates.Update
                c_headcount_Name.Focus()
        End Select
    End Sub

    Private Sub daldelorHeadCount__Delete(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.DeleteEventArg) Handles MyBase._Delete
        If MsgBox(CaltaVik.Globals.GetMessage(11), MsgBoxStyle.YesNo + MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2, "Törlés") = MsgBoxResult.No Then
            e.Cancel = True
        End If
    End Sub

End Class
