Partial Public Class daldelorInsurancePolicy
    Inherits CaltaVik.DataForm

    Friend WithEvents ins_CancelDateFrom As C1.Win.C1Input.C1DateEdit
    Public WithEvents ProductView As System.Data.DataView
    Friend WithEvents DataView1 As System.Data.DataView
    Friend WithEvents DataView2 As System.Data.DataView

End Class
