Option Strict Off
Option Explicit On

''' <summary>
''' Tool window grouping record-navigation, editing, search and print buttons.
''' </summary>
Public NotInheritable Class Navigator
	Inherits System.Windows.Forms.Form


#Region " Windows kódok  "

    '------------------ Ablak operációk ------------------

	Public Sub New(ByVal MdiParent As Object, ByVal MultiFormHandling As Boolean)
        ' Base form must exist before InitializeComponent adds the button panels.
        MyBase.New()
        'Ez a hívás a Windows Form-szerkesztő számára szükséges.
        InitializeComponent()

    End Sub

#End Region


End Class
