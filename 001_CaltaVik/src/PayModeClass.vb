''' <summary>
''' Payment ids used by name: the payment-mode group of insurance payments (istPaymentModeGroup;
''' invoices 1, suppliers 2, reservations 3) and the insurance payment modes (istPaymentMode).
''' </summary>
Public Class PayModeClass

    Public Enum Types
        Insurance = 4
        LevonottBiztositoJovairasSzamlarendezesheKotve = 24
    End Enum

End Class
