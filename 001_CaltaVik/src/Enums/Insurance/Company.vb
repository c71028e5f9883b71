Namespace Enums.Insurance
''' <summary>
''' These explicit values are not consecutive, so keep them unchanged.
''' </summary>
Public Enum Company
    EUB = 7
    Atlasz = 9
    Winterthur = 10
    Norrivik = 11
    ' The policy screen prints EUB's policies (BiztositasEUB.rpt) under this name
    AviationPartner = EUB
End Enum
End Namespace
