Namespace Enums
''' <summary>
''' Explicit values run from 0 to 4, and Move is the default.
''' </summary>
Public Enum NavigatorEventTypes
    Move = 0
    Edit = 1
    Search = 2
    Print = 3
    Close = 4
    ' Names other screens use for the types above
    ToNewRecord = Edit
    Click = Edit
    Birth = Edit
    Append = Edit
    NewBtnClick = Edit
    PositionChanged = Move
End Enum
End Namespace
