''' <summary>
''' Carries a file's server path, its raw bytes and a checksum string.
''' </summary>
Public Structure DLLFile
    Public FilePath As String    'Path of File loaded on server.
    Public FileBytes() As Byte   'Array containing binary data.
    Public CheckSum As String
End Structure
