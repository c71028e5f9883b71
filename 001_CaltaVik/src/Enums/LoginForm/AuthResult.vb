Namespace Enums.LoginForm
''' <summary>
''' Success is 0, so a default-initialised AuthResult equals Success.
''' </summary>
Public Enum AuthResult As Byte
    Success
    AuthFailure
    UserDisabled
    WorkTimeOnly
    Unknown
End Enum
End Namespace
