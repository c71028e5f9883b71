Namespace Enums
''' <summary>
''' First is 0 and Last is 1, so First is the default.
''' </summary>
Public Enum StartPositions
    First
    Last
    WindowsDefault = First
    TopRight = First
    AfterID = First
    BottomLeft = Last
    ''' <summary>Starts on a new record after loading.</summary>
    NewRecord = 2
End Enum
End Namespace
