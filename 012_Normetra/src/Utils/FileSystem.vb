Imports Microsoft.VisualBasic
Imports System.IO

Namespace Utils
    ''' <summary>
    ''' Helpers for locating the application folder and reading or writing whole files as byte
    ''' arrays.
    ''' </summary>
    Public Class FileSystem

        ''' <summary>
        ''' Returns the folder of the executing assembly, always ending in the directory separator (a backslash on Windows). A trailing
        ''' BIN folder is dropped, so "C:\App\bin\Lib.dll" gives "C:\App\" and "C:\App\Lib.dll" also
        ''' gives "C:\App\".
        ''' </summary>
        Public Shared Function ApplicationPath() As String
            Dim Path As String
            Dim sFolder As String
            Dim lPos As Long

            Path = Trim(Reflection.Assembly.GetExecutingAssembly().Location)
            lPos = Path.LastIndexOf(IO.Path.DirectorySeparatorChar)
            sFolder = Trim(Path.Substring(0, lPos))
            If UCase(sFolder).EndsWith(IO.Path.DirectorySeparatorChar & "BIN") Then
                'There are situations when the BIN folder was manually added
                'This checks for it, and if found, the BIN folder is taken off
                lPos = sFolder.LastIndexOf(IO.Path.DirectorySeparatorChar)
                ' Path and sFolder share the same prefix, so the index found in sFolder cuts Path
                ' just before "\bin".
                ApplicationPath = Trim(Path.Substring(0, lPos)) & "\"
            Else
                ApplicationPath = sFolder
            End If
            If Right(ApplicationPath, 1) <> IO.Path.DirectorySeparatorChar Then
                ApplicationPath &= IO.Path.DirectorySeparatorChar
            End If
        End Function

        ''' <summary>
        ''' sPath is a file path, and only its parent folder is created. An existing folder is left
        ''' as it is.
        ''' </summary>
        Public Shared Sub MakeDirectory(ByVal sPath As String)
            Dim fiFileInfo As FileInfo = New FileInfo(sPath)
            Try
                Directory.CreateDirectory(fiFileInfo.Directory.ToString)
            Finally
                fiFileInfo = Nothing
            End Try
        End Sub

        ''' <summary>
        ''' The buffer is sized to the file length, so an empty file yields a zero-length array.
        ''' </summary>
        Public Shared Function GetFileData(ByVal sPath As String) As Byte()
            Dim fsReadFile As FileStream
            Dim btData() As Byte

            Try
                fsReadFile = New FileStream(sPath, FileMode.Open, _
                   FileAccess.Read, FileShare.Read)
                ReDim btData(fsReadFile.Length - 1)
                fsReadFile.Read(btData, 0, fsReadFile.Length)
                fsReadFile.Close()
                Return btData
            Finally
                fsReadFile = Nothing
                btData = Nothing
            End Try
        End Function

        ''' <summary>
        ''' Creates the parent folder first. FileMode.Create truncates an existing file, and
        ''' FileShare.None keeps other readers out until both Close calls run.
        ''' </summary>
        Public Shared Sub SaveFileData(ByVal bData As Byte(), ByVal sFilePath As String)

            Dim fsWriteFile As FileStream
            Dim bwWriteFile As BinaryWriter

            Try
                MakeDirectory(sFilePath)
                'Open a binary file for writing
                'Under normal situations, the file is overwritten
                fsWriteFile = New FileStream(sFilePath, _
                   FileMode.Create, FileAccess.Write, FileShare.None)
                bwWriteFile = New BinaryWriter(fsWriteFile)
                'Write the bytes out to the file
                bwWriteFile.Write(bData)
                'Close the file
                bwWriteFile.Close()
                fsWriteFile.Close()
            Catch ex As Exception
                Throw ex
            Finally
                If fsWriteFile IsNot Nothing Then fsWriteFile.Close()
                fsWriteFile = Nothing
                bwWriteFile = Nothing
            End Try

        End Sub

    End Class

End Namespace
