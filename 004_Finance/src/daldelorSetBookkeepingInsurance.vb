Imports System.Data.SqlClient
Imports CaltaVik

''' <summary>
''' Bookkeeping settings of the insurers (istBookkeepingConfigInsurance): for each insurance
''' company the ledger numbers (K, T) and the register book that the bookkeeping export uses for
''' its insurance invoices (BookkeepingSending.GetBookkeepingConfigInsurance).
''' </summary>
Public Class daldelorSetBookkeepingInsurance
    Inherits CaltaVik.DataForm

    Friend WithEvents ConfigLB As System.Windows.Forms.ListBox
    Friend WithEvents InsuranceCompanyLabel As System.Windows.Forms.Label
    Friend WithEvents bookcfgins_insco_TechId As System.Windows.Forms.ComboBox
    Friend WithEvents LedgerNumKLabel As System.Windows.Forms.Label
    Friend WithEvents c_bookcfgins_LedgerNum_K As System.Windows.Forms.TextBox
    Friend WithEvents LedgerNumTLabel As System.Windows.Forms.Label
    Friend WithEvents c_bookcfgins_LedgerNum_T As System.Windows.Forms.TextBox
    Friend WithEvents RegisterBookLabel As System.Windows.Forms.Label
    Friend WithEvents c_bookcfgins_RegisterBook As System.Windows.Forms.TextBox
    Friend WithEvents ConfigInsuranceDA As System.Data.SqlClient.SqlDataAdapter
    ''' <summary>
    ''' Beside its own columns, the table holds insco_Name from the select's join. No insert or
    ''' update parameter writes that column back.
    ''' </summary>
    Friend WithEvents ConfigTable As System.Data.DataTable
    Friend WithEvents InsuranceCompanyTable As System.Data.DataTable

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        Me.ConfigTable = New System.Data.DataTable("istBookkeepingConfigInsurance")
        Me.InsuranceCompanyTable = New System.Data.DataTable("istInsuranceCompany")
        Me.ConfigLB = New System.Windows.Forms.ListBox
        Me.InsuranceCompanyLabel = New System.Windows.Forms.Label
        Me.bookcfgins_insco_TechId = New System.Windows.Forms.ComboBox
        Me.LedgerNumKLabel = New System.Windows.Forms.Label
        Me.c_bookcfgins_LedgerNum_K = New System.Windows.Forms.TextBox
        Me.LedgerNumTLabel = New System.Windows.Forms.Label
        Me.c_bookcfgins_LedgerNum_T = New System.Windows.Forms.TextBox
        Me.RegisterBookLabel = New System.Windows.Forms.Label
        Me.c_bookcfgins_RegisterBook = New System.Windows.Forms.TextBox
        Me.ConfigInsuranceDA = New System.Data.SqlClient.SqlDataAdapter
        Me.SuspendLayout()
        '
        'ConfigTable, InsuranceCompanyTable
        '
        Me.ConfigTable.Columns.Add("bookcfgins_UniId", GetType(Integer))
        Me.ConfigTable.Columns.Add("bookcfgins_insco_TechId", GetType(Integer))
        Me.ConfigTable.Columns.Add("bookcfgins_LedgerNum_K", GetType(String))
        Me.ConfigTable.Columns.Add("bookcfgins_LedgerNum_T", GetType(String))
        Me.ConfigTable.Columns.Add("bookcfgins_RegisterBook", GetType(String))
        Me.ConfigTable.Columns.Add("insco_Name", GetType(String))
        Me.InsuranceCompanyTable.Columns.Add("insco_TechId", GetType(Integer))
        Me.InsuranceCompanyTable.Columns.Add("insco_Name", GetType(String))
        Me.ParentView.Table = Me.ConfigTable
        '
        'ConfigLB
        '
        Me.ConfigLB.DataSource = Me.ParentView
        Me.ConfigLB.DisplayMember = "insco_Name"
        Me.ConfigLB.ValueMember = "bookcfgins_UniId"
        Me.ConfigLB.Location = New System.Drawing.Point(8, 6)
        Me.ConfigLB.Name = "ConfigLB"
        Me.ConfigLB.Size = New System.Drawing.Size(304, 212)
        Me.ConfigLB.TabIndex = 0
        Me.ConfigLB.Tag = "CONTROL"
        '
        'InsuranceCompanyLabel
        '
        Me.InsuranceCompanyLabel.Location = New System.Drawing.Point(8, 228)
        Me.InsuranceCompanyLabel.Size = New System.Drawing.Size(120, 20)
        Me.InsuranceCompanyLabel.Text = "Biztosító"
        '
        'bookcfgins_insco_TechId
        '
        Me.bookcfgins_insco_TechId.DataSource = Me.InsuranceCompanyTable
        Me.bookcfgins_insco_TechId.DisplayMember = "insco_Name"
        Me.bookcfgins_insco_TechId.ValueMember = "insco_TechId"
        Me.bookcfgins_insco_TechId.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ParentView, "bookcfgins_insco_TechId"))
        Me.bookcfgins_insco_TechId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.bookcfgins_insco_TechId.Location = New System.Drawing.Point(136, 226)
        Me.bookcfgins_insco_TechId.Name = "bookcfgins_insco_TechId"
        Me.bookcfgins_insco_TechId.Size = New System.Drawing.Size(176, 21)
        Me.bookcfgins_insco_TechId.TabIndex = 1
        Me.bookcfgins_insco_TechId.Tag = "INPUT"
        '
        'LedgerNumKLabel
        '
        Me.LedgerNumKLabel.Location = New System.Drawing.Point(8, 254)
        Me.LedgerNumKLabel.Size = New System.Drawing.Size(120, 20)
        Me.LedgerNumKLabel.Text = "Főkönyvi szám (K)"
        '
        'c_bookcfgins_LedgerNum_K
        '
        Me.c_bookcfgins_LedgerNum_K.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "bookcfgins_LedgerNum_K"))
        Me.c_bookcfgins_LedgerNum_K.Location = New System.Drawing.Point(136, 252)
        Me.c_bookcfgins_LedgerNum_K.Name = "c_bookcfgins_LedgerNum_K"
        Me.c_bookcfgins_LedgerNum_K.Size = New System.Drawing.Size(176, 20)
        Me.c_bookcfgins_LedgerNum_K.TabIndex = 2
        Me.c_bookcfgins_LedgerNum_K.Tag = "INPUT"
        '
        'LedgerNumTLabel
        '
        Me.LedgerNumTLabel.Location = New System.Drawing.Point(8, 280)
        Me.LedgerNumTLabel.Size = New System.Drawing.Size(120, 20)
        Me.LedgerNumTLabel.Text = "Főkönyvi szám (T)"
        '
        'c_bookcfgins_LedgerNum_T
        '
        Me.c_bookcfgins_LedgerNum_T.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "bookcfgins_LedgerNum_T"))
        Me.c_bookcfgins_LedgerNum_T.Location = New System.Drawing.Point(136, 278)
        Me.c_bookcfgins_LedgerNum_T.Name = "c_bookcfgins_LedgerNum_T"
        Me.c_bookcfgins_LedgerNum_T.Size = New System.Drawing.Size(176, 20)
        Me.c_bookcfgins_LedgerNum_T.TabIndex = 3
        Me.c_bookcfgins_LedgerNum_T.Tag = "INPUT"
        '
        'RegisterBookLabel
        '
        Me.RegisterBookLabel.Location = New System.Drawing.Point(8, 306)
        Me.RegisterBookLabel.Size = New System.Drawing.Size(120, 20)
        Me.RegisterBookLabel.Text = "Naplókönyv"
        '
        'c_bookcfgins_RegisterBook
        '
        Me.c_bookcfgins_RegisterBook.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "bookcfgins_RegisterBook"))
        Me.c_bookcfgins_RegisterBook.Location = New System.Drawing.Point(136, 304)
        Me.c_bookcfgins_RegisterBook.Name = "c_bookcfgins_RegisterBook"
        Me.c_bookcfgins_RegisterBook.Size = New System.Drawing.Size(176, 20)
        Me.c_bookcfgins_RegisterBook.TabIndex = 4
        Me.c_bookcfgins_RegisterBook.Tag = "INPUT"
        '
        'ConfigInsuranceDA
        '
        Me.ConfigInsuranceDA.SelectCommand = New SqlCommand("SELECT bookcfgins_UniId, bookcfgins_insco_TechId, bookcfgins_LedgerNum_K, bookcfgins_LedgerNum_T, bookcfgins_RegisterBook, insco_Name " & _
            "FROM istBookkeepingConfigInsurance LEFT OUTER JOIN istInsuranceCompany ON insco_TechId = bookcfgins_insco_TechId AND insco_SysActive = 1", Me.Connection)
        Me.ConfigInsuranceDA.InsertCommand = New SqlCommand("INSERT INTO istBookkeepingConfigInsurance (bookcfgins_insco_TechId, bookcfgins_LedgerNum_K, bookcfgins_LedgerNum_T, bookcfgins_RegisterBook) " & _
            "VALUES (@bookcfgins_insco_TechId, @bookcfgins_LedgerNum_K, @bookcfgins_LedgerNum_T, @bookcfgins_RegisterBook); " & _
            "SELECT bookcfgins_UniId, bookcfgins_insco_TechId, bookcfgins_LedgerNum_K, bookcfgins_LedgerNum_T, bookcfgins_RegisterBook, insco_Name " & _
            "FROM istBookkeepingConfigInsurance LEFT OUTER JOIN istInsuranceCompany ON insco_TechId = bookcfgins_insco_TechId AND insco_SysActive = 1 WHERE bookcfgins_UniId = SCOPE_IDENTITY()", Me.Connection)
        Me.ConfigInsuranceDA.UpdateCommand = New SqlCommand("UPDATE istBookkeepingConfigInsurance SET bookcfgins_insco_TechId = @bookcfgins_insco_TechId, bookcfgins_LedgerNum_K = @bookcfgins_LedgerNum_K, " & _
            "bookcfgins_LedgerNum_T = @bookcfgins_LedgerNum_T, bookcfgins_RegisterBook = @bookcfgins_RegisterBook WHERE bookcfgins_UniId = @Original_bookcfgins_UniId", Me.Connection)
        Me.ConfigInsuranceDA.DeleteCommand = New SqlCommand("DELETE FROM istBookkeepingConfigInsurance WHERE bookcfgins_UniId = @Original_bookcfgins_UniId", Me.Connection)
        For Each Cmd As SqlCommand In New SqlCommand() {Me.ConfigInsuranceDA.InsertCommand, Me.ConfigInsuranceDA.UpdateCommand}
            Cmd.Parameters.Add(New SqlParameter("@bookcfgins_insco_TechId", SqlDbType.Int, 4, "bookcfgins_insco_TechId"))
            Cmd.Parameters.Add(New SqlParameter("@bookcfgins_LedgerNum_K", SqlDbType.NVarChar, 20, "bookcfgins_LedgerNum_K"))
            Cmd.Parameters.Add(New SqlParameter("@bookcfgins_LedgerNum_T", SqlDbType.NVarChar, 20, "bookcfgins_LedgerNum_T"))
            Cmd.Parameters.Add(New SqlParameter("@bookcfgins_RegisterBook", SqlDbType.NVarChar, 20, "bookcfgins_RegisterBook"))
        Next
        For Each Cmd As SqlCommand In New SqlCommand() {Me.ConfigInsuranceDA.UpdateCommand, Me.ConfigInsuranceDA.DeleteCommand}
            Cmd.Parameters.Add(New SqlParameter("@Original_bookcfgins_UniId", SqlDbType.Int, 4, ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "bookcfgins_UniId", DataRowVersion.Original, Nothing))
        Next
        '
        'daldelorSetBookkeepingInsurance
        '
        Me.ClientSize = New System.Drawing.Size(320, 334)
        Me.Controls.Add(Me.c_bookcfgins_RegisterBook)
        Me.Controls.Add(Me.RegisterBookLabel)
        Me.Controls.Add(Me.c_bookcfgins_LedgerNum_T)
        Me.Controls.Add(Me.LedgerNumTLabel)
        Me.Controls.Add(Me.c_bookcfgins_LedgerNum_K)
        Me.Controls.Add(Me.LedgerNumKLabel)
        Me.Controls.Add(Me.bookcfgins_insco_TechId)
        Me.Controls.Add(Me.InsuranceCompanyLabel)
        Me.Controls.Add(Me.ConfigLB)
        Me.Name = "daldelorSetBookkeepingInsurance"
        Me.Text = "Biztosítók könyvelési beállításai"
        Me.ResumeLayout(False)
    End Sub

    Private Sub daldelorSetBookkeepingInsurance__InitializeDataForm() Handles MyBase._InitializeDataForm
        SetNaviButtons(True, True, True, True, False, False, True)
        ' The combo box lists only active insurers, ordered by name, from InsuranceCompanyTable.
        AddAssistantView("SELECT insco_TechId, insco_Name FROM istInsuranceCompany WHERE insco_SysActive = 1 ORDER BY insco_Name", InsuranceCompanyTable, "", -1)
        SetParentDataSource(ConfigInsuranceDA, "insco_Name", "")
    End Sub

    Private Sub daldelorSetBookkeepingInsurance__Save(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.SaveEventArg) Handles MyBase._Save
        ' An insurer is required, and it has one row only.
        If IsNothing(bookcfgins_insco_TechId.SelectedValue) Then
            ' Both the missing-insurer check and the duplicate check show message 29 on the combo
            ' box and cancel the save.
            Me.ErrorProvider.SetError(bookcfgins_insco_TechId, Globals.GetMessage(29))
            e.Cancel = True
            Exit Sub
        End If
        ' The record being saved is not in its table as typed (a new one not at all): the insurer's other rows count.
        Dim Own As Object = ParentTableCM.Current("bookcfgins_UniId")
        ' For insurer 7 on the row with id 12, the filter is "bookcfgins_insco_TechId=7 AND
        ' bookcfgins_UniId <> 12", so only that insurer's other rows match. A new row has a DBNull
        ' id, which becomes 0 here, so every row of that insurer counts against it.
        If ConfigTable.Select("bookcfgins_insco_TechId=" & CInt(bookcfgins_insco_TechId.SelectedValue).ToString & " AND bookcfgins_UniId <> " & IIf(IsDBNull(Own), 0, Own).ToString).Length > 0 Then
            Me.ErrorProvider.SetError(bookcfgins_insco_TechId, Globals.GetMessage(29))
            e.Cancel = True
            Exit Sub
        End If
        Me.ErrorProvider.SetError(bookcfgins_insco_TechId, "")
        ' insco_Name is never saved, so the combo box's text is copied into the row. The list box
        ' then shows the insurer's name at once.
        ParentTableCM.Current("insco_Name") = bookcfgins_insco_TechId.Text
    End Sub

    Private Sub daldelorSetBookkeepingInsurance__Delete(ByVal Sender As Object, ByVal e As CaltaVik.EventArgs.DeleteEventArg) Handles MyBase._Delete
        ' DefaultButton2 makes No the default answer. Answering No cancels the delete.
        If MsgBox(Globals.GetMessage(4), MsgBoxStyle.YesNo Or MsgBoxStyle.DefaultButton2 Or MsgBoxStyle.Question, Me.Text) = MsgBoxResult.No Then
            e.Cancel = True
        End If
    End Sub

End Class
