Namespace Enums
Public Enum BookkeeperType
    Likvid = 1
    Nagy_Machinator = 2
    Profit_IUR = 3
    Magic_Amor_Win = 4
    Preciz = 5
    Kontir_2000 = 6
    Likvid_Malev = 7
    ''' <summary>
    ''' Value 8 has no member, and DradeBex_Excel is 9.
    ''' </summary>
    DradeBex_Excel = 9
End Enum
End Namespace
