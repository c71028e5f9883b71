' Grid kinds Personal 0, Company 1 and Comprehensive 2; Passenger and AvailGrid alias the first
' and last.
Namespace Enums
Public Enum AvailGridType
    Personal
    Company
    Passenger = Personal
    Comprehensive = 2
    AvailGrid = Comprehensive
End Enum
End Namespace
