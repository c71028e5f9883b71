Namespace Enums
''' <summary>
''' Partner is 0, Customer 1 and Supplier 2, set by declaration order.
''' </summary>
Public Enum ClientType
    Partner
    Customer
    Supplier
End Enum
End Namespace
