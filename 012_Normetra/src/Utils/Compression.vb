' Turns strings, byte arrays, DataSets and DataTables into deflate-compressed byte arrays with
' SharpZipLib and back again, optionally by way of files. Strings go through UTF-8, and DataSets
' are written as XML (with schema by default). DateHandler.RemoveTimeZone strips date-time offsets
' from that XML both before compression and after decompression. The file variants hand bytes to
' FileSystem.SaveFileData and FileSystem.GetFileData, and WriteCompressedByteToFile inflates
' straight into a file without decoding any text.
Imports System.IO

Imports ICSharpCode.SharpZipLib.Zip.Compression
Imports ICSharpCode.SharpZipLib.Zip.Compression.Streams

Namespace Utils
    Public Class Compression

        Public Shared Function Compress(ByVal sValue As String) As Byte()
            Dim btValue() As Byte
            Dim ms As MemoryStream = New MemoryStream()
            Dim strm As DeflaterOutputStream
            Try
                btValue = System.Text.Encoding.UTF8.GetBytes(sValue)
                strm = New DeflaterOutputStream(ms)
                strm.Write(btValue, 0, btValue.Length)
                ' Closing the deflater flushes the last compressed block into ms, and the array is
                ' taken afterwards; MemoryStream.ToArray still works after the stream has been
                ' closed.
                strm.Close()
                Compress = ms.ToArray()
                Return Compress
            Catch ex As Exception
                Throw ex
            Finally
                strm = Nothing
                btValue = Nothing
                If Not ms Is Nothing Then
                    ms.Close()
                    ms = Nothing
                End If
            End Try
        End Function

        Public Shared Function CompressDataSet(ByRef oDS As DataSet, Optional ByVal oXMLWriteMode As XmlWriteMode = XmlWriteMode.WriteSchema) As Byte()
            Dim ms As MemoryStream = New MemoryStream()
            Dim btBuffer() As Byte
            Dim iReadBytes As Long
            Dim sNewFile As String
            Try
                Call oDS.WriteXml(ms, oXMLWriteMode)

                ' WriteXml leaves the position at the end, so the stream is rewound before it is
                ' read whole into a buffer of exactly ms.Length bytes.
                ms.Position = 0
                ReDim btBuffer(ms.Length - 1)
                iReadBytes = ms.Read(btBuffer, 0, btBuffer.Length)

                ' The XML bytes are decoded as UTF-8 so RemoveTimeZone can edit the text; Compress
                ' then encodes the text back to UTF-8.
                sNewFile = (System.Text.Encoding.UTF8.GetString(btBuffer))
                ms.Close()
                ' Changes sNewFile in place through its ByRef parameter, e.g.
                ' 2020-01-15T10:30:00.1234567-05:00 becomes 2020-01-15T10:30:00.1234567.
                DateHandler.RemoveTimeZone(sNewFile)
                CompressDataSet = Compression.Compress(sNewFile)
            Catch ex As Exception
                Throw ex
            Finally
                ms = Nothing
                btBuffer = Nothing
            End Try
        End Function

        Public Shared Function CompressDataTable(ByRef oDT As DataTable) As Byte()
            Dim oDS As DataSet = Nothing
            Try
                ' WriteXml belongs to DataSet, so a table without one is placed in a new DataSet;
                ' a table that already has one is compressed together with every other table of
                ' that DataSet.
                If oDT.DataSet Is Nothing Then
                    oDS = New DataSet
                    Call oDS.Tables.Add(oDT)
                Else
                    oDS = oDT.DataSet
                End If

                Return CompressDataSet(oDS)
            Catch ex As Exception
                Throw ex
            Finally
                If Not oDS Is Nothing Then
                    oDS.Dispose()
                    oDS = Nothing
                End If
            End Try
        End Function

        Public Shared Function Compress(ByVal bData As Byte()) As Byte()
            Dim ms As MemoryStream = New MemoryStream()
            Dim strm As DeflaterOutputStream
            Try
                strm = New DeflaterOutputStream(ms)
                ' Same steps as the string overload but without the UTF-8 step;
                ' WriteCompressedByteToFile inflates this output back to the original bytes.
                strm.Write(bData, 0, bData.Length)
                strm.Close()
                Compress = ms.ToArray()
                Return Compress
            Catch ex As Exception
                Throw ex
            Finally
                strm = Nothing
                If Not ms Is Nothing Then
                    ms.Close()
                    ms = Nothing
                End If
            End Try

        End Function

        Public Shared Sub CompressDataSetToFile(ByVal oDS As DataSet, ByVal sFilePath As String)
            Dim bCompressedData As Byte()
            Try
                bCompressedData = CompressDataSet(oDS)
                ' SaveFileData creates the target folder if needed and replaces any existing file.
                FileSystem.SaveFileData(bCompressedData, sFilePath)
            Catch ex As Exception
                Throw ex
            Finally
                bCompressedData = Nothing
            End Try
        End Sub

        Public Shared Sub CompressDataTableToFile(ByVal oDT As DataTable, ByVal sFilePath As String)
            Dim bCompressedData As Byte()
            Try
                bCompressedData = CompressDataTable(oDT)
                FileSystem.SaveFileData(bCompressedData, sFilePath)
            Catch ex As Exception
                Throw ex
            Finally
                bCompressedData = Nothing
            End Try
        End Sub

        Public Shared Function DeCompress(ByVal bValue As Byte()) As String
            ' A VB array bound is the last index, so this buffer holds 2^20 + 1 = 1,048,577 bytes,
            ' and each Read fills at most that many.
            Dim bData(2 ^ 20) As Byte
            Dim iSize As Integer
            Dim bResult As System.Text.StringBuilder = New System.Text.StringBuilder
            Dim iTotalSize As Integer = 0
            Dim s As InflaterInputStream
            ' The decoder keeps a character whose bytes are split between two reads.
            Dim oDecoder As System.Text.Decoder = System.Text.Encoding.UTF8.GetDecoder()
            ' Sized from the most characters UTF-8 can yield for a full buffer, so one GetChars
            ' call can take a whole read.
            Dim cChars(System.Text.Encoding.UTF8.GetMaxCharCount(bData.Length)) As Char
            Try
                s = New InflaterInputStream(New MemoryStream(bValue))
                Do
                    iSize = s.Read(bData, 0, bData.Length)
                    If iSize <= 0 Then
                        Exit Do
                    End If
                    iTotalSize += iSize
                    ' GetChars returns how many characters it produced. If a 3-byte character is
                    ' cut after its first byte, that byte waits in the decoder and the character
                    ' is output with the next read.
                    bResult.Append(cChars, 0, oDecoder.GetChars(bData, 0, iSize, cChars, 0))
                Loop
                s.Close()
                DeCompress = bResult.ToString()
            Catch ex As Exception
                Throw ex
            Finally
                bData = Nothing
                bResult = Nothing
                s = Nothing
            End Try
        End Function

        Public Shared Function DecompressDataSet(ByVal sData As Byte()) As DataSet
            Dim oDS As DataSet = New DataSet
            Dim oXmlDoc As System.Xml.XmlDocument = New System.Xml.XmlDocument
            Try
                Dim xml As String = DeCompress(sData)
                ' Offsets are stripped again from the decompressed text, so data compressed by
                ' another route also loads without them.
                DateHandler.RemoveTimeZone(xml)
                oXmlDoc.XmlResolver = Nothing
                ' The resolver is cleared so loading does not fetch external resources; ReadXml
                ' then takes the schema from the document when one was written.
                oXmlDoc.LoadXml(xml)
                oDS.ReadXml(New System.Xml.XmlNodeReader(oXmlDoc))
                DecompressDataSet = oDS
            Catch ex As Exception
                Throw ex
            Finally
                oXmlDoc = Nothing
                If Not oDS Is Nothing Then
                    oDS.Dispose()
                    oDS = Nothing
                End If
            End Try
        End Function

        Public Shared Function DecompressDataSet(ByVal sFileName As String) As DataSet
            Dim oDS As DataSet = New DataSet
            Dim bCompressedData() As Byte
            Try
                bCompressedData = FileSystem.GetFileData(sFileName)
                ' Reads the whole file into memory and passes the bytes to the byte-array
                ' overload.
                oDS = DecompressDataSet(bCompressedData)
                DecompressDataSet = oDS
            Catch ex As Exception
                Throw ex
            Finally
                bCompressedData = Nothing
                If Not oDS Is Nothing Then
                    oDS.Dispose()
                    oDS = Nothing
                End If
            End Try
        End Function

        Public Shared Function DecompressDataTable(ByVal sData As Byte(), Optional ByVal sTableName As String = "") As DataTable
            ' Len is 0 for both an empty string and Nothing, so either selects the first table; a
            ' name that is not in the DataSet gives Nothing from the Tables indexer.
            If Len(sTableName) <> 0 Then
                'if a table name is passed in and is not null or empty 
                'return it 
                Return DecompressDataSet(sData).Tables(sTableName)
            Else
                'assume that the first and likely only table is the one we want
                Return DecompressDataSet(sData).Tables(0)
            End If
        End Function

        Public Shared Sub WriteCompressedByteToFile(ByVal bCompressedFile As Byte(), ByVal sPath As String, bOverwriteExistingFile As Boolean)
            Dim bData(2 ^ 20) As Byte

            Dim iSize As Integer
            Dim fs As FileStream
            Dim s As InflaterInputStream

            Try
                ' An existing file is deleted only when overwriting is allowed; otherwise the
                ' exception is thrown before any file is created.
                If File.Exists(sPath) Then

                    If (bOverwriteExistingFile) Then
                        File.Delete(sPath)
                    Else
                        Throw New Exception("File already exists.")
                    End If

                End If
                fs = File.Create(sPath)
                s = New InflaterInputStream(New MemoryStream(bCompressedFile))
                Do
                    ' Inflated bytes go to the file in chunks of up to 1,048,577 bytes until Read
                    ' returns 0, with no text decoding, so the file receives the original bytes.
                    iSize = s.Read(bData, 0, bData.Length)
                    If iSize <= 0 Then
                        Exit Do
                    End If
                    fs.Write(bData, 0, iSize)
                Loop
                fs.Flush()
                fs.Close()
                s.Close()
            Catch ex As Exception
                Throw ex
            Finally
                fs = Nothing
                s = Nothing
                bData = Nothing
            End Try
        End Sub

    End Class
End Namespace
