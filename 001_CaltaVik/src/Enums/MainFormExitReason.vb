' Byte exit reasons: ShutDown 0, RestartMainForm 1, ReLogin 2, None 3.
Namespace Enums
Public Enum MainFormExitReason As Byte
    ShutDown
    RestartMainForm
    ReLogin
    None = 3
End Enum
End Namespace
