' Byte message kinds that start at 1 and count up, ending with NewColombusAvailable at 12; 0
' matches no member.
Namespace Enums
Public Enum MiteniaNotifyMessageType As Byte
    TrunkDataDownload = 1
    UpdateDownload
    MergeRecords
    UpdateTimer
    NewFlightTicketsAvailable
    MNBDownload
    UpdateCenterConfig
    SyncCenterConfig
    TableUpload
    InsuranceSending
    YouHaveXmlMail
    NewColombusAvailable
End Enum
End Namespace
