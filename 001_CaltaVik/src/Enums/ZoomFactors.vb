' PageWith 1 and WholePage 2 are plain codes; every other member's value is its zoom percentage,
' e.g. Percent75 is 75.
Namespace Enums
Public Enum ZoomFactors
    PageWith = 1
    WholePage = 2
    Percent400 = 400
    Percent300 = 300
    Percent200 = 200
    Percent150 = 150
    Percent100 = 100
    Percent75 = 75
    Percent50 = 50
    Percent25 = 25
End Enum
End Namespace
