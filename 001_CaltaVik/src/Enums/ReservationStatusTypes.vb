Namespace Enums
''' <summary>
''' istReservationStatus ids (res_resstat_UniId).
''' </summary>
Public Enum ReservationStatusTypes
    Cancelled = 6
End Enum
End Namespace
