' Short status codes 1 to 5 and 7; no member holds 0 or 6.
Namespace Enums
Public Enum XmlMailboxStatus As Short
    Delivered = 1
    Success
    IserverError
    Ignored
    UnkownTypeCode
    ErrorInXml = 7
End Enum
End Namespace
