Imports C1.Win.C1List
Partial Public Class daldelorClient

	Inherits CaltaVik.DataForm



End Class
