Partial Public Class daldelorTransportLine
	Inherits CaltaVik.DataForm

End Class
