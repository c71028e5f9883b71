Imports CaltaVik.Globals
Imports System.Data.SqlClient

Public Class MiteniaCommForm

  Public Sub New()
    MyBase.New()

    'This call is required by the Windows Form Designer.
    InitializeComponent()

    'Add any initialization after the InitializeComponent() call
    Me.PictureBox1.Image = Me.ImageList1.Images(0)
    ' Replaces the designer's empty connection so messages load through ConnectionString.
    Me.connection = New SqlConnection(ConnectionString)
    LoadMessages(Me.GetType.Name, Me.connection)

  End Sub

End Class
