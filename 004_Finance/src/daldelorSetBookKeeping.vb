Imports System.Data.SqlClient
Imports CaltaVik

''' <summary>
''' Bookkeeping settings (istBookKeepingConfig): the one row of ledger numbers, register books and
''' switches that the bookkeeping export reads (BookkeepingSending). Each column gets a field, a
''' check box for the switches and a text box for the rest, labelled with its name.
''' </summary>
Public Class daldelorSetBookKeeping
    Inherits CaltaVik.DataForm

    Friend WithEvents FieldsPanel As System.Windows.Forms.Panel
    Friend WithEvents BookKeepingConfigDA As System.Data.SqlClient.SqlDataAdapter

    Private Const ColumnPrefix As String = "bookcfg_"

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        Me.FieldsPanel = New System.Windows.Forms.Panel
        Me.BookKeepingConfigDA = New System.Data.SqlClient.SqlDataAdapter
        Me.SuspendLayout()
        Me.ParentView.Table = New System.Data.DataTable("istBookKeepingConfig")
        '
        'FieldsPanel
        '
        Me.FieldsPanel.AutoScroll = True
        Me.FieldsPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FieldsPanel.Name = "FieldsPanel"
        '
        'BookKeepingConfigDA
        '
        Me.BookKeepingConfigDA.SelectCommand = New SqlCommand("SELECT * FROM istBookKeepingConfig", Me.Connection)
        '
        'daldelorSetBookKeeping
        '
        Me.ClientSize = New System.Drawing.Size(520, 480)
        Me.Controls.Add(Me.FieldsPanel)
        Me.Name = "daldelorSetBookKeeping"
        Me.Text = "Könyvelési beállítások"
        Me.ResumeLayout(False)
    End Sub

    Private Sub daldelorSetBookKeeping__InitializeDataForm() Handles MyBase._InitializeDataForm
        ' The insert, update and delete commands are made from the select, with parameters.
        Dim Builder As New SqlCommandBuilder(BookKeepingConfigDA)
        BookKeepingConfigDA.UpdateCommand = Builder.GetUpdateCommand()
        SetNaviButtons(False, False, True, False, False, False, True)
        SetParentDataSource(BookKeepingConfigDA, "", "")
        AddFields()
    End Sub

    ''' <summary>
    ''' One bound field a column, in the order of the table; the key is not shown.
    ''' </summary>
    Private Sub AddFields()
        Dim Top As Integer = 8
        For Each Col As DataColumn In ParentView.Table.Columns
            If Col.ColumnName.ToLower = (ColumnPrefix & "uniid").ToLower Then Continue For
            Dim Caption As New System.Windows.Forms.Label
            Caption.Text = Col.ColumnName.Replace(ColumnPrefix, "")
            Caption.Location = New System.Drawing.Point(8, Top + 2)
            Caption.Size = New System.Drawing.Size(240, 18)
            FieldsPanel.Controls.Add(Caption)
            Dim Field As System.Windows.Forms.Control
            If Col.DataType Is GetType(Boolean) Then
                Field = New System.Windows.Forms.CheckBox
                Field.DataBindings.Add(New System.Windows.Forms.Binding("Checked", ParentView, Col.ColumnName))
            Else
                Field = New System.Windows.Forms.TextBox
                Field.DataBindings.Add(New System.Windows.Forms.Binding("Text", ParentView, Col.ColumnName))
            End If
            Field.Name = Col.ColumnName
            Field.Tag = "INPUT"
            Field.Location = New System.Drawing.Point(256, Top)
            Field.Size = New System.Drawing.Size(220, 20)
            FieldsPanel.Controls.Add(Field)
            Top += 24
        Next
    End Sub

End Class
