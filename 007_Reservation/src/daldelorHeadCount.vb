Imports System.Data.SqlClient

''' <summary>
''' "Létszám kontingens": the named head-count contingents (istHeadCount) of a programme, that its
''' services point at through progserv_headcount_UniId, with their periods and the places each holds
''' (istHeadCountCont, which the service picker and the seating read).
''' </summary>
Public Class daldelorHeadCount
    Inherits CaltaVik.DataForm

    ''' <summary>
    ''' Adapter for the contingents; its update and delete find the row by the key it had when it
    ''' was loaded (headcount_UniId, Original version).
    ''' </summary>
    Friend WithEvents HeadCountDA As SqlDataAdapter
    Friend WithEvents HeadCount As System.Windows.Forms.ListBox
    Friend WithEvents c_headcount_Name As System.Windows.Forms.TextBox
    Friend WithEvents n_headcount_program_UniId As New ComboBox
    ''' <summary>
    ''' Adapter for the periods; its select takes the contingent key, and insert and update send
    ''' every period column except the key and headcont_SysActive.
    ''' </summary>
    Friend WithEvents HeadCountContDA As New SqlDataAdapter
    Friend WithEvents PeriodGrid As New DataGrid
    Friend WithEvents headcont_DateFrom As New DateTimePicker
    Friend WithEvents headcont_DateTo As New DateTimePicker
    Friend WithEvents headcont_Headcount As New NumericUpDown
    Friend WithEvents AddPeriodBTN As New Button
    ''' <summary>
    ''' Active programmes, sorted by name, for the programme combo; filled in _InitializeDataForm
    ''' together with an "--- Üres ---" entry.
    ''' </summary>
    Private ProgramList As New DataTable("istProgram")
    ''' <summary>
    ''' Local copy of the periods; its columns are built in InitializeComponent and listed by
    ''' PeriodGrid.
    ''' </summary>
    Private PeriodTable As New DataTable("istHeadCountCont")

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
        Me.HeadCountDA.InsertCommand.Parameters.Add(New SqlParameter("@headcount_program_UniId", SqlDbType.Int, 4, "headcount_program_UniId"))
        Me.HeadCountDA.UpdateCommand = New SqlCommand("[istHeadCountSP_Update]")
        Me.HeadCountDA.UpdateCommand.CommandType = CommandType.StoredProcedure
        Me.HeadCountDA.UpdateCommand.Parameters.Add(New SqlParameter("@headcount_SysActive", SqlDbType.Bit, 1, "headcount_SysActive"))
        Me.HeadCountDA.UpdateCommand.Parameters.Add(New SqlParameter("@headcount_Name", SqlDbType.NVarChar, 50, "headcount_Name"))
        Me.HeadCountDA.UpdateCommand.Parameters.Add(New SqlParameter("@headcount_program_UniId", SqlDbType.Int, 4, "headcount_program_UniId"))
        Me.HeadCountDA.UpdateCommand.Parameters.Add(New SqlParameter("@Original_headcount_UniId", SqlDbType.Int, 4, ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "headcount_UniId", DataRowVersion.Original, Nothing))
        Me.HeadCountDA.UpdateCommand.Parameters.Add(New SqlParameter("@headcount_UniId", SqlDbType.Int, 4, "headcount_UniId"))
        Me.HeadCountDA.DeleteCommand = New SqlCommand("[istHeadCountSP_Delete]")
        Me.HeadCountDA.DeleteCommand.CommandType = CommandType.StoredProcedure
        Me.HeadCountDA.DeleteCommand.Parameters.Add(New SqlParameter("@Original_headcount_UniId", SqlDbType.Int, 4, ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "headcount_UniId", DataRowVersion.Original, Nothing))
        '
        'daldelorHeadCount
        '
        '
        'The programme and the periods (from, to, places): a period is added with its button and saved with the contingent.
        '
        Me.n_headcount_program_UniId.Name = "n_headcount_program_UniId"
        Me.n_headcount_program_UniId.SetBounds(224, 8, 300, 21)
        Me.n_headcount_program_UniId.DropDownStyle = ComboBoxStyle.DropDownList
        Me.n_headcount_program_UniId.Tag = "INPUT"
        Me.PeriodGrid.Name = "PeriodGrid"
        Me.PeriodGrid.SetBounds(224, 36, 300, 270)
        Me.PeriodGrid.ReadOnly = True
        Me.headcont_DateFrom.Name = "headcont_DateFrom"
        Me.headcont_DateFrom.SetBounds(224, 320, 100, 20)
        Me.headcont_DateFrom.Format = DateTimePickerFormat.Short
        Me.headcont_DateFrom.Tag = "INPUT"
        Me.headcont_DateTo.Name = "headcont_DateTo"
        Me.headcont_DateTo.SetBounds(328, 320, 100, 20)
        Me.headcont_DateTo.Format = DateTimePickerFormat.Short
        Me.headcont_DateTo.Tag = "INPUT"
        Me.headcont_Headcount.Name = "headcont_Headcount"
        Me.headcont_Headcount.SetBounds(432, 320, 50, 20)
        Me.headcont_Headcount.Maximum = 10000
        Me.headcont_Headcount.Tag = "INPUT"
        Me.AddPeriodBTN.Name = "AddPeriodBTN"
        Me.AddPeriodBTN.SetBounds(486, 318, 38, 24)
        Me.AddPeriodBTN.Text = "+"
        Me.AddPeriodBTN.Tag = "INPUT"
        With Me.PeriodTable.Columns
            .Add("headcont_UniId", GetType(Integer)).AutoIncrement = True
            .Add("headcont_SysActive", GetType(Boolean)).DefaultValue = True
            .Add("headcont_headcount_UniId", GetType(Integer))
            .Add("headcont_DateFrom", GetType(Date))
            .Add("headcont_DateTo", GetType(Date))
            .Add("headcont_Headcount", GetType(Integer))
            .Add("headcont_Booked", GetType(Integer))
            .Add("headcont_bustype_UniId", GetType(Integer))
        End With
        ' New periods count their keys down from -1, clear of the saved ones.
        Me.PeriodTable.Columns(0).AutoIncrementSeed = -1
        Me.PeriodTable.Columns(0).AutoIncrementStep = -1
        Me.HeadCountContDA.SelectCommand = New SqlCommand("[istHeadCountContSP_Select]")
        Me.HeadCountContDA.SelectCommand.CommandType = CommandType.StoredProcedure
        Me.HeadCountContDA.SelectCommand.Parameters.Add("@headcont_headcount_UniId", SqlDbType.Int)
        Me.HeadCountContDA.InsertCommand = New SqlCommand("[istHeadCountContSP_Insert]")
        Me.HeadCountContDA.UpdateCommand = New SqlCommand("[istHeadCountContSP_Update]")
        For Each Cmd As SqlCommand In New SqlCommand() {Me.HeadCountContDA.InsertCommand, Me.HeadCountContDA.UpdateCommand}
            Cmd.CommandType = CommandType.StoredProcedure
            Cmd.Parameters.Add(New SqlParameter("@headcont_headcount_UniId", SqlDbType.Int, 4, "headcont_headcount_UniId"))
            Cmd.Parameters.Add(New SqlParameter("@headcont_DateFrom", SqlDbType.DateTime, 8, "headcont_DateFrom"))
            Cmd.Parameters.Add(New SqlParameter("@headcont_DateTo", SqlDbType.DateTime, 8, "headcont_DateTo"))
            Cmd.Parameters.Add(New SqlParameter("@headcont_Headcount", SqlDbType.Int, 4, "headcont_Headcount"))
            Cmd.Parameters.Add(New SqlParameter("@headcont_Booked", SqlDbType.Int, 4, "headcont_Booked"))
            Cmd.Parameters.Add(New SqlParameter("@headcont_bustype_UniId", SqlDbType.Int, 4, "headcont_bustype_UniId"))
        Next
        Me.HeadCountContDA.UpdateCommand.Parameters.Add(New SqlParameter("@Original_headcont_UniId", SqlDbType.Int, 4, ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "headcont_UniId", DataRowVersion.Original, Nothing))
        Me.HeadCountContDA.DeleteCommand = New SqlCommand("[istHeadCountContSP_Delete]")
        Me.HeadCountContDA.DeleteCommand.CommandType = CommandType.StoredProcedure
        Me.HeadCountContDA.DeleteCommand.Parameters.Add(New SqlParameter("@Original_headcont_UniId", SqlDbType.Int, 4, ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "headcont_UniId", DataRowVersion.Original, Nothing))
        Me.Controls.AddRange(New Control() {Me.n_headcount_program_UniId, Me.PeriodGrid, Me.headcont_DateFrom, Me.headcont_DateTo, Me.headcont_Headcount, Me.AddPeriodBTN})
        Me.ClientSize = New System.Drawing.Size(532, 350)
        Me.Controls.Add(Me.c_headcount_Name)
        Me.Controls.Add(Me.HeadCount)
        Me.Name = "daldelorHeadCount"
        Me.Text = "Létszám kontingens"
        Me.ResumeLayout(False)
    End Sub

    Private Sub daldelorHeadCount__InitializeDataForm() Handles MyBase._InitializeDataForm
        SetNaviButtons(True, True, True, True, False, False, True)
        SetParentDataSource(HeadCountDA, "headcount_Name", "")
        ' New contingents start active.
        ParentView.Table.Columns("headcount_SysActive").DefaultValue = True
        HeadCount.DataSource = ParentView
        HeadCount.DisplayMember = "headcount_Name"
        HeadCount.ValueMember = "headcount_UniId"
        c_headcount_Name.DataBindings.Add(New System.Windows.Forms.Binding("Text", ParentView, "headcount_Name"))
        AddAssistantView("SELECT prog_UniId, prog_Name FROM istProgram WHERE prog_SysActive = 1 ORDER BY prog_Name", ProgramList, "--- Üres ---", 1)
        n_headcount_program_UniId.DataSource = ProgramList
        n_headcount_program_UniId.DisplayMember = "prog_Name"
        n_headcount_program_UniId.ValueMember = "prog_UniId"
        n_headcount_program_UniId.DataBindings.Add("SelectedValue", ParentView, "headcount_program_UniId")
        ' Periods follow the current contingent: headcount_UniId is matched to
        ' headcont_headcount_UniId.
        AddChildDataSource(PeriodTable, HeadCountContDA, "headcount_UniId", "headcont_headcount_UniId", True)
        ' Mono: the grid shows the periods through a view of its own that adds none (an empty grid on a list
        ' that allows new rows edits a row it hasn't got).
        PeriodGrid.DataSource = New DataView(PeriodTable, "", "", DataViewRowState.CurrentRows) With {.AllowNew = False}
    End Sub

    Private Sub daldelorHeadCount__AddNew() Handles MyBase._AddNew
        ' A new contingent starts with programme key 0 instead of null.
        ParentTableCM.Current("headcount_program_UniId") = 0
    End Sub

    ''' <summary>Adds the period typed in to the current contingent; it is saved with it.</summary>
    Private Sub AddPeriodBTN_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AddPeriodBTN.Click
        ' Dates are compared by day only, so a one-day period (from equals to) is accepted. A
        ' period whose end is before its start, such as the 10th to the 9th, is rejected, and so
        ' is a period with 0 places.
        If headcont_DateTo.Value.Date < headcont_DateFrom.Value.Date Or headcont_Headcount.Value <= 0 Then
            ErrorProvider.SetError(AddPeriodBTN, "Adja meg az időszakot és a létszámot.")
            Exit Sub
        End If
        ' Clears the message left by an earlier rejected attempt.
        ErrorProvider.SetError(AddPeriodBTN, "")
        Dim Period As DataRow = PeriodTable.NewRow
        ' The period takes whatever key the current contingent has when the button is pressed.
        Period("headcont_headcount_UniId") = ParentTableCM.Current("headcount_UniId")
        Period("headcont_DateFrom") = headcont_DateFrom.Value.Date
        Period("headcont_DateTo") = headcont_DateTo.Value.Date
        Period("headcont_Headcount") = CInt(headcont_Headcount.Value)
        ' A new period starts with nothing booked and bus type 0.
        Period("headcont_Booked") = 0
        Period("headcont_bustype_UniId") = 0
        ' Adding the row gives it the next key counting down (-1, -2, …).
        PeriodTable.Rows.Add(Period)
    End Sub

    Private Sub daldelorHeadCount__FormStateChanged(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.FormStateChangedEventArg) Handles MyBase._FormStateChanged
        Select Case FormState
            Case CaltaVik.Enums.FormStates.Insert, CaltaVik.Enums.FormStates.Update
                ' Focus goes to the name box only when inserting or updating.
                c_headcount_Name.Focus()
        End Select
    End Sub

    Private Sub daldelorHeadCount__Delete(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.DeleteEventArg) Handles MyBase._Delete
        ' DefaultButton2 makes No the default, so pressing Enter cancels the delete.
        If MsgBox(CaltaVik.Globals.GetMessage(11), MsgBoxStyle.YesNo + MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2, "Törlés") = MsgBoxResult.No Then
            e.Cancel = True
        End If
    End Sub

End Class
