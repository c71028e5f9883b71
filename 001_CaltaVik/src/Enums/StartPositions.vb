Namespace Enums
''' <summary>
''' First is 0 and Last is 1, so First is the default.
''' </summary>
Public Enum StartPositions
    First
    Last
End Enum
End Namespace
