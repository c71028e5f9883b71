Namespace Enums
''' <summary>
''' The one-off documents of the main menu, Order 0 to Request 4 in declaration order. The menu
''' handlers' names stand for the document their entry names: PurchaseOrder for the order form
''' ("Megrendelőlap"), Schedule for the voucher, IncentiveCommercialProposal for the request.
''' </summary>
Public Enum UniqueReportType
    Order
    OrderForm
    Voucher
    Confirmation
    Request
    PurchaseOrder = OrderForm
    Schedule = Voucher
    IncentiveCommercialProposal = Request
End Enum
End Namespace
