Partial Public Class daldelorMain
	Inherits CaltaVik.MainForm

End Class
