Namespace Enums
''' <summary>
''' Order is 0 and Request is 4, following declaration order.
''' </summary>
Public Enum UniqueReportType
    Order
    OrderForm
    Voucher
    Confirmation
    Request
    PurchaseOrder = Order
    Schedule = 5
    IncentiveCommercialProposal = 6
End Enum
End Namespace
