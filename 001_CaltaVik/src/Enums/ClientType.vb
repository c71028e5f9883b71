' Client kinds valued 0 to 5; Client and FirmClient share Customer's value 1.
Namespace Enums
Public Enum ClientType
    Partner
    Customer
    Supplier
    Client = Customer
    FirmClient = Customer
    ''' <summary>
    ''' Without the explicit 3, Self would follow FirmClient's 1 and take 2, Supplier's value.
    ''' </summary>
    Self = 3
    Helping = 4
    Undefined = 5
End Enum
End Namespace
