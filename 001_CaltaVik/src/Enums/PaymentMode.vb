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
    ' Names other screens use for the modes above
    K = Cash
    Készpénz = Cash
    KeszpenzAtvetel = Cash
    Atutalas = Banktransfer
    Átutalás = Banktransfer
    Transfer = Banktransfer
    Bankwire = Banktransfer
    Bankcard = CreditCard
    CardReceipt = CreditCard
    EuroCard = CreditCard
    MasterCard = CreditCard
    Cheque = Check
    ' A generated cancellation-fee insurance invoice: one of the modes its invoice screen offers
    GenerateAuto = NeedsFinanceArrangement
    ' Modes of their own
    AtutalasAtvetel = 13
    Voucher = 14
    Utalvany = Voucher
    Walletpay = 15
    Employee = 16
    Token = 17
    Lakossági_utalvány = 18
    OTP_Cafeteria_kártya = 19
    SzepKartya = 20
    CofidisEredeti = 21
    CofidisMasolat = 22
End Enum
End Namespace
