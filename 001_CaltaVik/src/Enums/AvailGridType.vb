Namespace Enums
''' <summary>
''' Personal is 0, which makes it the default value.
''' </summary>
Public Enum AvailGridType
    Personal
    Company
End Enum
End Namespace
