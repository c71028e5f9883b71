Namespace Enums
''' <summary>
''' Interior members take even values and Exterior members odd values.
''' </summary>
Public Enum SupplierType
    SupplierInterior
    SupplierExterior
    SettlementInterior
    SettlementExterior
End Enum
End Namespace
