''' <summary>
''' Holds one file entry as a path, its raw bytes and a checksum string.
''' </summary>
Friend Structure RIAADLLFile
    Dim FilePath As String
    Dim FileBytes() As Byte
    Dim CheckSum As String
End Structure
