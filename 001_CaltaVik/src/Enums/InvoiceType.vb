Namespace Enums
''' <summary>
''' Interior members take even values and Exterior members odd values.
''' </summary>
Public Enum InvoiceType
    CustomerInterior
    CustomerExterior
    AdvanceInterior
    AdvanceExterior
    PaymentrequestInterior
    PaymentrequestExterior
    OppressInterior
    OppressExterior
End Enum
End Namespace
