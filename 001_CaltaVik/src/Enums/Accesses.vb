Namespace Enums
''' <summary>
''' istRule ids of the rights that screens check by name with Globals.GetAccess.
''' </summary>
Public Enum Accesses
    Beosztás_tábla_Modify_Insert = 121
    Jelenlét_tábla_Modify_Insert = 122
    Jelenlét_Beosztás_Modify_other_Users = 123
    Nyomtatás_a_kiirások_menüpontból = 124
End Enum
End Namespace
