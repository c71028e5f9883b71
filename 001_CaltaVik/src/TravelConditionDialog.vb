' A dialog that lists active travel conditions from istTravelCondition, sorted by name, and
' reports the id of the selected condition.
Option Strict OFF
Option Explicit ON
Public Class TravelConditionDialog

	Public Sub New(ByVal connection As System.Data.SqlClient.SqlConnection)
		MyBase.New()

		'This call is required by the Windows Form Designer.
		InitializeComponent()

		'Add any initialization after the InitializeComponent() call
		Me.Connection = connection
	End Sub

	Private Connection As System.Data.SqlClient.SqlConnection

	Private Const SqlTravelCondition As String = "SELECT travcond_UniId, travcond_SysActive, travcond_Name FROM istTravelCondition WHERE travcond_SysActive=1"

	Public ReadOnly Property Travcond_UniId() As Integer
		Get
			' Returns -1 when no active conditions were loaded; otherwise returns the selected
			' row's travcond_UniId, taken from ValueMember.
			If Me.lbTravelConditions.Items.Count = 0 Then
				Return -1
			Else
				Return CType(Me.lbTravelConditions.SelectedValue, Integer)
			End If
		End Get
	End Property

	'***************************************************************************

	Private Sub TravelConditionDialog_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
		Me.Init()
	End Sub

	'***************************************************************************

	Private Sub Init()
		Dim adapter As System.Data.SqlClient.SqlDataAdapter
		Dim table As System.Data.DataTable
		Dim view As System.Data.DataView

		' The adapter opens and closes the given connection itself if it is closed. The list binds
		' to a DataView so that the name sort applies to what is shown.
		adapter = New System.Data.SqlClient.SqlDataAdapter(SqlTravelCondition, Me.Connection)
		table = New System.Data.DataTable("istTravelCondition")
		adapter.Fill(table)

		view = New System.Data.DataView
		view.Table = table
		view.Sort = "travcond_Name ASC"
		Me.lbTravelConditions.DataSource = view
		Me.lbTravelConditions.DisplayMember = "travcond_Name"
		Me.lbTravelConditions.ValueMember = "travcond_UniId"
	End Sub

End Class
