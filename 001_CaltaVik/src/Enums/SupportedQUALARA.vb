' Supported kinds numbered 1 to 5, so 0 matches no member.
Namespace Enums
Public Enum SupportedQUALARA
    Galileo = 1
    Amadeus = 2
    WorldSpan = 3
    Manual = 4
    AmadeusWTDS = 5
End Enum
End Namespace
