Namespace Enums.Insurance
''' <summary>
''' What happened to a policy, as told to the form that opened it.
''' </summary>
Public Enum OperationType
    Delete
End Enum
End Namespace
