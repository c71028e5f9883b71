' Template text ids start at 1; EnglishConfirmation and EnglishOrder share 9, and GermanOrder
' follows as 10.
Namespace Enums
Public Enum TemplateTextId
    Voucher = 1       'Utalvány
    Contract = 2
    Ticket = 3
    Order = 4
    Confirmation = 5
    EnglisVoucher = 6
    GermanVoucher = 7
    EnglishContract = 8
    EnglishConfirmation = 9
    EnglishOrder = 9
    GermanOrder
End Enum
End Namespace
