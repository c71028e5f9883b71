' Two alignments, Left 0 and Right 1; LeftAlign has the same value as Left.
Namespace Enums
Public Enum AlignmentType
    Left
    Right
    LeftAlign = Left
End Enum
End Namespace
