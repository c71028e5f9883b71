' Eight invoice kinds valued 0 to 7 in pairs: each even value is the interior kind and the odd
' value after it is its exterior pair. The later names add no values, so Inland names equal the
' interior kind and Foreign names the exterior one.
Namespace Enums
Public Enum InvoiceType
    CustomerInterior
    CustomerExterior
    AdvanceInterior
    AdvanceExterior
    PaymentrequestInterior
    PaymentrequestExterior
    OppressInterior
    OppressExterior
    ' Names other screens use for the types above
    [Default] = CustomerInterior
    Invoice = CustomerInterior
    Inv = CustomerInterior
    InlandCustomer = CustomerInterior
    ForeignCustomer = CustomerExterior
    Advance = AdvanceInterior
    AdvanceInvoice = AdvanceInterior
    Szaml_Ek = AdvanceInterior
    InlandAdvance = AdvanceInterior
    ForeignAdvance = AdvanceExterior
    Paymentrequest = PaymentrequestInterior
    Zbek = PaymentrequestInterior
    InlandPaymentRequest = PaymentrequestInterior
    ForeignPaymentRequest = PaymentrequestExterior
    InlandOppress = OppressInterior
    ForeignOppress = OppressExterior
End Enum
End Namespace
