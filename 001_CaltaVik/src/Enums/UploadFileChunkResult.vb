' Byte results of uploading a file chunk, Success 0 through UnknownRemoteError 5.
Namespace Enums
Public Enum UploadFileChunkResult As Byte
    Success
    CRCCheckFailed
    FileAlreadyExists
    RemoteIOError
    AccessDenied
    UnknownRemoteError
End Enum
End Namespace
