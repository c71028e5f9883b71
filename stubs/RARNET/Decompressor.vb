' Stands in for the RARNET library's Decompressor: it opens a RAR archive and unpacks every entry into a
' folder, keeping the archive's folders and overwriting files. The work is handed on to SharpCompress.
Imports SharpCompress.Archives
Imports SharpCompress.Archives.Rar
Imports SharpCompress.Common

Public Class Decompressor
    Private ReadOnly archiveFile As String

    Public Sub New(ByVal rarFileName As String)
        archiveFile = rarFileName
    End Sub

    Public Sub UnPackAll(ByVal extractFolder As String)
        Using archive As RarArchive = RarArchive.Open(archiveFile)
            Dim options As New ExtractionOptions()
            options.ExtractFullPath = True
            options.Overwrite = True
            For Each entry As RarArchiveEntry In archive.Entries
                If Not entry.IsDirectory Then entry.WriteToDirectory(extractFolder, options)
            Next
        End Using
    End Sub
End Class
