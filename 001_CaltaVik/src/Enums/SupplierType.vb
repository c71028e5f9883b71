' Supplier and settlement kinds valued 0 to 3; Normal and Inland names equal interior kinds,
' Foreign names exterior ones.
Namespace Enums
Public Enum SupplierType
    SupplierInterior
    SupplierExterior
    SettlementInterior
    SettlementExterior
    Normal = SupplierInterior
    InlandSupplier = SupplierInterior
    ForeignSupplier = SupplierExterior
    InlandSettlement = SettlementInterior
    ForeignSettlement = SettlementExterior
End Enum
End Namespace
