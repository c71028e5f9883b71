' Groups contact data into addresses, phones and internet entries, valued 0 to 2.
Namespace Avail
Public Enum AvailGroup
    Address
    Phone
    Internet
End Enum
End Namespace
