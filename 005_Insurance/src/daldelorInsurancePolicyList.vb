' The list of the policies made one by passenger from a reservation (daldelorInsuranceFromReservation):
' number, client, address and price of each policy, as that screen fills InsurancePolicyListDS1.
Public Class daldelorInsurancePolicyList
    Inherits CaltaVik.DataForm

    ''' <summary>
    ''' Holds the rows the grid shows through ParentView. PolicyTableStyle's MappingName must equal
    ''' the table name, and each column's MappingName must equal a column name, or the grid falls
    ''' back to its default layout.
    ''' </summary>
    Friend WithEvents InsurancePolicyListDS1 As Insurance.InsurancePolicyListDS
    Friend WithEvents PolicyGrid As System.Windows.Forms.DataGrid
    Friend WithEvents PolicyTableStyle As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents NumberColumn As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents ClientNameColumn As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents ClientAddressColumn As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents PriceColumn As System.Windows.Forms.DataGridTextBoxColumn

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        Me.InsurancePolicyListDS1 = New Insurance.InsurancePolicyListDS
        Me.PolicyGrid = New System.Windows.Forms.DataGrid
        Me.PolicyTableStyle = New System.Windows.Forms.DataGridTableStyle
        Me.NumberColumn = New System.Windows.Forms.DataGridTextBoxColumn
        Me.ClientNameColumn = New System.Windows.Forms.DataGridTextBoxColumn
        Me.ClientAddressColumn = New System.Windows.Forms.DataGridTextBoxColumn
        Me.PriceColumn = New System.Windows.Forms.DataGridTextBoxColumn
        CType(Me.PolicyGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        Me.ParentView.AllowNew = False
        Me.ParentView.Table = Me.InsurancePolicyListDS1.istInsurancePolicies
        Me.NumberColumn.HeaderText = "Sorszám"
        Me.NumberColumn.MappingName = "ins_Number"
        Me.NumberColumn.ReadOnly = True
        Me.NumberColumn.Width = 80
        Me.ClientNameColumn.HeaderText = "Vevő neve"
        Me.ClientNameColumn.MappingName = "ins_ClientName"
        Me.ClientNameColumn.ReadOnly = True
        Me.ClientNameColumn.Width = 180
        Me.ClientAddressColumn.HeaderText = "Cím"
        Me.ClientAddressColumn.MappingName = "ins_ClientAddress"
        Me.ClientAddressColumn.ReadOnly = True
        Me.ClientAddressColumn.Width = 220
        Me.PriceColumn.Format = "#####,####0.#0"
        Me.PriceColumn.HeaderText = "Ár"
        Me.PriceColumn.MappingName = "ins_Price"
        Me.PriceColumn.ReadOnly = True
        Me.PriceColumn.Width = 80
        Me.PolicyTableStyle.DataGrid = Me.PolicyGrid
        Me.PolicyTableStyle.MappingName = "istInsurancePolicies"
        Me.PolicyTableStyle.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.NumberColumn, Me.ClientNameColumn, Me.ClientAddressColumn, Me.PriceColumn})
        Me.PolicyGrid.CaptionText = "Biztosítási kötvények"
        Me.PolicyGrid.DataSource = Me.ParentView
        Me.PolicyGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PolicyGrid.ReadOnly = True
        Me.PolicyGrid.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.PolicyTableStyle})
        Me.ClientSize = New System.Drawing.Size(600, 300)
        Me.Controls.Add(Me.PolicyGrid)
        Me.Text = "Biztosítási kötvények"
        CType(Me.PolicyGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
    End Sub

    Private Sub daldelorInsurancePolicyList__InitializeDataForm() Handles MyBase._InitializeDataForm
        SetNaviButtons(True, False, False, False, False, False, True)
    End Sub

End Class
