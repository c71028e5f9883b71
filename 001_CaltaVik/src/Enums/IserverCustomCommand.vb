' Custom command codes stored in a Byte, valued 128 to 132.
Namespace Enums
Public Enum IserverCustomCommand As Byte
    AllTrunkSync = 128
    MergeAvail = 129
    AllTableUpload = 130
    UpdateDownload = 131
    InsuranceSending = 132
End Enum
End Namespace
