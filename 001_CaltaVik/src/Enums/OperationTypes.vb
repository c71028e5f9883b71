' Delete 0 and Update 1; LogicalDelete takes Update's value.
Namespace Enums
Public Enum OperationTypes
    Delete
    Update
    LogicalDelete = Update
End Enum
End Namespace
