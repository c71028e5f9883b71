' Four outcomes of a duplicate check, Choose 0 through NullResult 3.
Namespace Enums
Public Enum DuplicationCheck
    Choose
    Save
    Cancel
    NullResult
End Enum
End Namespace
