' Login outcomes stored in a Byte, Success 0 to Unknown 4; the rest are aliases, e.g. NotActive
' equals UserDisabled.
Namespace Enums.LoginForm
Public Enum AuthResult As Byte
    Success
    AuthFailure
    UserDisabled
    WorkTimeOnly
    Unknown
    Ok = Success
    Login = Success
    NotAuthorized = AuthFailure
    NotActive = UserDisabled
    NotWorktime = WorkTimeOnly
    NotDefined = Unknown
End Enum
End Namespace
