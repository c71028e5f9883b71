''' <summary>
''' Fixed values shared by the parts.
''' </summary>
Public Class Constants

    ''' <summary>Direction of a cash register (cashreg_InOut): income True, expense False.</summary>
    Public Class InOut
        Public Const Bevétel As Boolean = True
        Public Const Kiadás As Boolean = False
    End Class

End Class
