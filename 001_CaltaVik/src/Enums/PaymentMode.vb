Namespace Enums
Public Enum PaymentMode
    Cash = 1  'id
    Banktransfer = 2
    MoneyOrder = 3
    CreditCard = 4
    CreditCardQUALARA = 5
    Check = 6
    Barter = 7
    NeedsFinanceArrangement = 8
    CreditCardDisc = 9 ' Credit Card discount
    ManualRegister = 10
    ''' <summary>
    ''' No member has value 11, and XAirplus is explicitly 12.
    ''' </summary>
    XAirplus = 12
End Enum
End Namespace
