' Five input kinds for a text box, valued 0 (Text) to 4 (Custom).
Namespace Controls
Public Enum TextBoxTypes
    Text
    Number
    SerialNumber
    Money
    Custom
End Enum
End Namespace
