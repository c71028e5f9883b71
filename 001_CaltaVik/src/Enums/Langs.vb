' Three languages, Hungarian 0, English 1 and German 2.
Namespace Enums
Public Enum Langs
    Hungarian
    English
    German
End Enum
End Namespace
