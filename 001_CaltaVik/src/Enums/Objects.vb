Namespace Enums
''' <summary>
''' istRule ids of operations that screens check by name with Globals.GetAccess.
''' </summary>
Public Enum Objects
    OP_FINANCETOOL2_PAY_WITHTRANSFER = 125
End Enum
End Namespace
