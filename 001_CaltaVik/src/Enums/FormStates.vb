Namespace Enums
Public Enum FormStates
    Browse = 0
    AddNew = 1
    Modify = 2
    Delete = 3
    NoData = 4
    Search = 5
    ConnectionLost = 6
    SaveFailed = 7
    ''' <summary>
    ''' This is implicitly 8, one past SaveFailed = 7.
    ''' </summary>
    EditChildTable
End Enum
End Namespace
