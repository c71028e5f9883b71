' Error dialog whose height switches between 144 (collapsed) and 280 (details shown); OK closes
' the dialog, and Quit kills the whole process.
Partial Public Class ErrorForm
	Public affected_form As String
	Public emailmsg As String

	Public Sub New()
		MyBase.New()

		'This call is required by the Windows Form Designer.
		InitializeComponent()

		'Add any initialization after the InitializeComponent() call
		Me.Height = 144
	End Sub

	Private Sub OkButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OkButton.Click
		Try
		Catch ex As Exception
		Finally
			Me.Close()
		End Try
	End Sub

	Private Sub DetailButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DetailButton.Click
		' Any height other than exactly 280, such as one the user dragged to, counts as collapsed,
		' so the next click expands the form.
		If Not Me.Height.Equals(280) Then
			Me.Height = 280
			ToolTip1.SetToolTip(Me.DetailButton, "Részletek elrejtése")
			Me.DetailButton.ImageIndex = 1
		Else
			Me.Height = 144
			ToolTip1.SetToolTip(Me.DetailButton, "Részletek mutatása")
			Me.DetailButton.ImageIndex = 0
		End If
	End Sub

	Private Sub QuitButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QuitButton.Click
		Dim AppProcess As New System.Diagnostics.Process
		AppProcess = System.Diagnostics.Process.GetCurrentProcess
		' Kill ends the process at once, so no Finally blocks or form closing handlers run
		' afterwards.
		AppProcess.Kill()
	End Sub

End Class
