''' <summary>
''' One-off documents (order, purchase order, schedule, confirmation, proposal) opened from the
''' main menu; the report type says which one.
''' </summary>
Public Class daldelorUniqueReport
    Inherits CaltaVik.DataForm

    Private _ReportType As CaltaVik.Enums.UniqueReportType

    Public Sub New(ByVal ReportType As CaltaVik.Enums.UniqueReportType)
        MyBase.New()
        _ReportType = ReportType
    End Sub

    Public ReadOnly Property ReportType() As CaltaVik.Enums.UniqueReportType
        Get
            Return _ReportType
        End Get
    End Property

End Class
