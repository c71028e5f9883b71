Imports CaltaVik

Partial Class daldelorPermissions
    Inherits CaltaVik.DataForm

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents c_group_Name As System.Windows.Forms.TextBox
    Friend WithEvents GroupDSA As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents GroupDS1 As BRADENO.GroupDS
    Friend WithEvents RuleDSA As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlSelectCommand2 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlInsertCommand2 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand2 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand2 As System.Data.SqlClient.SqlCommand
    Friend WithEvents c_rulecat_Name As System.Windows.Forms.ComboBox
    Friend WithEvents RuleView As System.Data.DataView
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents C1CommandHolder1 As C1.Win.C1Command.C1CommandHolder
    Friend WithEvents C1CommandLink1 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents PermContextMenu As C1.Win.C1Command.C1ContextMenu
    Friend WithEvents SelectAll As C1.Win.C1Command.C1Command
    Friend WithEvents C1CommandLink2 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents DeselectAll As C1.Win.C1Command.C1Command
    Friend WithEvents GroupLB As System.Windows.Forms.ListBox
    Friend WithEvents PermCLB As System.Windows.Forms.CheckedListBox
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(daldelorPermissions))
        Me.GroupDS1 = New BRADENO.GroupDS
        Me.c_group_Name = New System.Windows.Forms.TextBox
        Me.GroupDSA = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlDeleteCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlInsertCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlSelectCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand1 = New System.Data.SqlClient.SqlCommand
        Me.RuleDSA = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlDeleteCommand2 = New System.Data.SqlClient.SqlCommand
        Me.SqlInsertCommand2 = New System.Data.SqlClient.SqlCommand
        Me.SqlSelectCommand2 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand2 = New System.Data.SqlClient.SqlCommand
        Me.c_rulecat_Name = New System.Windows.Forms.ComboBox
        Me.RuleView = New System.Data.DataView
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.PermContextMenu = New C1.Win.C1Command.C1ContextMenu
        Me.C1CommandLink1 = New C1.Win.C1Command.C1CommandLink
        Me.SelectAll = New C1.Win.C1Command.C1Command
        Me.C1CommandLink2 = New C1.Win.C1Command.C1CommandLink
        Me.DeselectAll = New C1.Win.C1Command.C1Command
        Me.C1CommandHolder1 = New C1.Win.C1Command.C1CommandHolder
        Me.PermCLB = New System.Windows.Forms.CheckedListBox
        Me.GroupLB = New System.Windows.Forms.ListBox
        CType(Me.ParentView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RuleView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1CommandHolder1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ParentView
        '
        Me.ParentView.Table = Me.GroupDS1.istGroup
        '
        'ImageList
        '
        Me.ImageList.ImageStream = CType(resources.GetObject("ImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        '
        'GroupDS1
        '
        Me.GroupDS1.DataSetName = "GroupDS"
        Me.GroupDS1.Locale = New System.Globalization.CultureInfo("hu-HU")
        '
        'c_group_Name
        '
        Me.c_group_Name.AutoSize = False
        Me.c_group_Name.BackColor = System.Drawing.Color.LightYellow
        Me.c_group_Name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ParentView, "group_Name"))
        Me.ErrorProvider.SetError(Me.c_group_Name, "jjj")
        Me.c_group_Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ErrorProvider.SetIconPadding(Me.c_group_Name, -335)
        Me.c_group_Name.Location = New System.Drawing.Point(288, 8)
        Me.c_group_Name.Name = "c_group_Name"
        Me.c_group_Name.Size = New System.Drawing.Size(320, 20)
        Me.c_group_Name.TabIndex = 6
        Me.c_group_Name.Tag = "INPUT"
        Me.c_group_Name.Text = "c_group_Name"
        '
        'GroupDSA
        '
        Me.GroupDSA.DeleteCommand = Me.SqlDeleteCommand1
        Me.GroupDSA.InsertCommand = Me.SqlInsertCommand1
        Me.GroupDSA.SelectCommand = Me.SqlSelectCommand1
        Me.GroupDSA.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "istGroup", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("group_UniId", "group_UniId"), New System.Data.Common.DataColumnMapping("group_Name", "group_Name")})})
        Me.GroupDSA.UpdateCommand = Me.SqlUpdateCommand1
        '
        'SqlDeleteCommand1
        '
        Me.SqlDeleteCommand1.CommandText = "[istGroupSP_Delete]"
        Me.SqlDeleteCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlDeleteCommand1.Connection = Me.Connection
        Me.SqlDeleteCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlDeleteCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_group_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "group_UniId", System.Data.DataRowVersion.Original, Nothing))
        Me.SqlDeleteCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_group_Name", System.Data.SqlDbType.NVarChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "group_Name", System.Data.DataRowVersion.Original, Nothing))
        '
        'SqlInsertCommand1
        '
        Me.SqlInsertCommand1.CommandText = "[istGroupSP_Insert]"
        Me.SqlInsertCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlInsertCommand1.Connection = Me.Connection
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@group_Name", System.Data.SqlDbType.NVarChar, 100, "group_Name"))
        '
        'SqlSelectCommand1
        '
        Me.SqlSelectCommand1.CommandText = "[istGroupSP_Select]"
        Me.SqlSelectCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlSelectCommand1.Connection = Me.Connection
        Me.SqlSelectCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        '
        'SqlUpdateCommand1
        '
        Me.SqlUpdateCommand1.CommandText = "[istGroupSP_Update]"
        Me.SqlUpdateCommand1.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlUpdateCommand1.Connection = Me.Connection
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@group_Name", System.Data.SqlDbType.NVarChar, 100, "group_Name"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_group_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "group_UniId", System.Data.DataRowVersion.Original, Nothing))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_group_Name", System.Data.SqlDbType.NVarChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "group_Name", System.Data.DataRowVersion.Original, Nothing))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@group_UniId", System.Data.SqlDbType.Int, 4, "group_UniId"))
        '
        'RuleDSA
        '
        Me.RuleDSA.DeleteCommand = Me.SqlDeleteCommand2
        Me.RuleDSA.InsertCommand = Me.SqlInsertCommand2
        Me.RuleDSA.SelectCommand = Me.SqlSelectCommand2
        Me.RuleDSA.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "istRule", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("rule_UniId", "rule_UniId"), New System.Data.Common.DataColumnMapping("rule_rulecat_UniId", "rule_rulecat_UniId"), New System.Data.Common.DataColumnMapping("rule_Name", "rule_Name")})})
        Me.RuleDSA.UpdateCommand = Me.SqlUpdateCommand2
        '
        'SqlDeleteCommand2
        '
        Me.SqlDeleteCommand2.CommandText = "[istRuleSP_Delete]"
        Me.SqlDeleteCommand2.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlDeleteCommand2.Connection = Me.Connection
        Me.SqlDeleteCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlDeleteCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_rule_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "rule_UniId", System.Data.DataRowVersion.Original, Nothing))
        '
        'SqlInsertCommand2
        '
        Me.SqlInsertCommand2.CommandText = "[istRuleSP_Insert]"
        Me.SqlInsertCommand2.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlInsertCommand2.Connection = Me.Connection
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@rule_rulecat_UniId", System.Data.SqlDbType.Int, 4, "rule_rulecat_UniId"))
        Me.SqlInsertCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@rule_Name", System.Data.SqlDbType.NVarChar, 100, "rule_Name"))
        '
        'SqlSelectCommand2
        '
        Me.SqlSelectCommand2.CommandText = "[istRuleSP_Select]"
        Me.SqlSelectCommand2.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlSelectCommand2.Connection = Me.Connection
        Me.SqlSelectCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlSelectCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@grouprule_group_UniId", System.Data.SqlDbType.Int, 4))
        '
        'SqlUpdateCommand2
        '
        Me.SqlUpdateCommand2.CommandText = "[istRuleSP_Update]"
        Me.SqlUpdateCommand2.CommandType = System.Data.CommandType.StoredProcedure
        Me.SqlUpdateCommand2.Connection = Me.Connection
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@rule_rulecat_UniId", System.Data.SqlDbType.Int, 4, "rule_rulecat_UniId"))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@rule_Name", System.Data.SqlDbType.NVarChar, 100, "rule_Name"))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_rule_UniId", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "rule_UniId", System.Data.DataRowVersion.Original, Nothing))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@rule_UniId", System.Data.SqlDbType.Int, 4, "rule_UniId"))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@grouprule_group_UniId", System.Data.SqlDbType.Int, 4))
        Me.SqlUpdateCommand2.Parameters.Add(New System.Data.SqlClient.SqlParameter("@rule_Include", System.Data.SqlDbType.Bit, 1, "rule_Include"))
        '
        'c_rulecat_Name
        '
        Me.c_rulecat_Name.BackColor = System.Drawing.Color.LightYellow
        Me.c_rulecat_Name.DataSource = Me.GroupDS1.istRuleCategory
        Me.c_rulecat_Name.DisplayMember = "rulecat_Name"
        Me.c_rulecat_Name.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.c_rulecat_Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.c_rulecat_Name.ItemHeight = 13
        Me.c_rulecat_Name.Location = New System.Drawing.Point(288, 40)
        Me.c_rulecat_Name.Name = "c_rulecat_Name"
        Me.c_rulecat_Name.Size = New System.Drawing.Size(320, 21)
        Me.c_rulecat_Name.TabIndex = 8
        Me.c_rulecat_Name.Tag = ""
        Me.c_rulecat_Name.ValueMember = "rulecat_UniId"
        '
        'RuleView
        '
        Me.RuleView.Sort = "rule_Name"
        Me.RuleView.Table = Me.GroupDS1.istRule
        '
        'Label1
        '
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(168, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(128, 16)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "Jogosultság csoport:"
        '
        'Label2
        '
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(168, 43)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(240, 16)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "Kategória szűrő:"
        '
        'Label3
        '
        Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label3.Location = New System.Drawing.Point(168, 75)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(240, 16)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "Jogosultságok:"
        '
        'PermContextMenu
        '
        Me.PermContextMenu.CommandLinks.Add(Me.C1CommandLink1)
        Me.PermContextMenu.CommandLinks.Add(Me.C1CommandLink2)
        Me.PermContextMenu.Image = CType(resources.GetObject("PermContextMenu.Image"), System.Drawing.Image)
        Me.PermContextMenu.Name = "PermContextMenu"
        '
        'C1CommandLink1
        '
        Me.C1CommandLink1.Command = Me.SelectAll
        Me.C1CommandLink1.Text = "Mindet kijelöl"
        '
        'SelectAll
        '
        Me.SelectAll.Image = CType(resources.GetObject("SelectAll.Image"), System.Drawing.Image)
        Me.SelectAll.Name = "SelectAll"
        Me.SelectAll.Text = "Mindet kijelöl"
        '
        'C1CommandLink2
        '
        Me.C1CommandLink2.Command = Me.DeselectAll
        Me.C1CommandLink2.Text = "Egyiket sem"
        '
        'DeselectAll
        '
        Me.DeselectAll.Image = CType(resources.GetObject("DeselectAll.Image"), System.Drawing.Image)
        Me.DeselectAll.Name = "DeselectAll"
        Me.DeselectAll.Text = "Egyiket sem"
        '
        'C1CommandHolder1
        '
        Me.C1CommandHolder1.Commands.Add(Me.PermContextMenu)
        Me.C1CommandHolder1.Commands.Add(Me.SelectAll)
        Me.C1CommandHolder1.Commands.Add(Me.DeselectAll)
        Me.C1CommandHolder1.ImageList = Me.ImageList
        Me.C1CommandHolder1.Owner = Me
        '
        'PermCLB
        '
        Me.PermCLB.BackColor = System.Drawing.Color.LightYellow
        Me.C1CommandHolder1.SetC1ContextMenu(Me.PermCLB, Me.PermContextMenu)
        Me.PermCLB.CheckOnClick = True
        Me.PermCLB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.PermCLB.Location = New System.Drawing.Point(288, 80)
        Me.PermCLB.Name = "PermCLB"
        Me.PermCLB.Size = New System.Drawing.Size(320, 274)
        Me.PermCLB.TabIndex = 15
        Me.PermCLB.Tag = ""
        '
        'GroupLB
        '
        Me.GroupLB.BackColor = System.Drawing.Color.LightYellow
        Me.GroupLB.DataSource = Me.ParentView
        Me.GroupLB.DisplayMember = "group_Name"
        Me.GroupLB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.GroupLB.Location = New System.Drawing.Point(8, 8)
        Me.GroupLB.Name = "GroupLB"
        Me.GroupLB.Size = New System.Drawing.Size(152, 342)
        Me.GroupLB.TabIndex = 14
        Me.GroupLB.Tag = "CONTROL"
        Me.GroupLB.ValueMember = "group_UniId"
        '
        'daldelorPermissions
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(618, 360)
        Me.Controls.Add(Me.PermCLB)
        Me.Controls.Add(Me.GroupLB)
        Me.Controls.Add(Me.c_rulecat_Name)
        Me.Controls.Add(Me.c_group_Name)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "daldelorPermissions"
        Me.Text = "Jogosultságok"
        Me.Controls.SetChildIndex(Me.Label3, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.c_group_Name, 0)
        Me.Controls.SetChildIndex(Me.c_rulecat_Name, 0)
        Me.Controls.SetChildIndex(Me.GroupLB, 0)
        Me.Controls.SetChildIndex(Me.PermCLB, 0)
        CType(Me.ParentView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchResult, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupDS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RuleView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1CommandHolder1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
