' Keeps the appSettings entries of an XML config file in memory and writes them back to the file.
' The constructor first rewrites the file so that every add key is lower case, then fills the
' sorted list from the parsed document. GetValue, SetValue and HasKey work only on that list. Each
' write (saveConfigDoc, run by Dispose, the finalizer and RemoveKey) clears the file's read-only
' flag, reloads the file from disk, applies every list entry, writes the file indented and sets it
' read-only again. RemoveKey also deletes one element and rebuilds the list from the file.
Namespace Utils
    ''' <summary>
    ''' Holds the appSettings of an XML config file in a sorted list keyed by lower-cased key.
    ''' Pending changes are written on Dispose (or when finalized), and the file is set read-only after every write.
    ''' </summary>
    Public Class AppSettings
        Implements IDisposable

        ''' <summary>
        ''' Path given to the constructor; every read and write opens this file again instead of
        ''' holding a handle to it.
        ''' </summary>
        Private _sAppFileName As String
        ''' <summary>
        ''' Scratch reference to the appSettings node, reassigned by each SetConfigDocValue or
        ''' removeElement call.
        ''' </summary>
        Private _oNode As System.Xml.XmlNode = Nothing
        ''' <summary>
        ''' Set once Dispose has written the settings, so a second Dispose or the finalizer does not
        ''' write again.
        ''' </summary>
        Private _bDisposed As Boolean
        Private _oAppSettingsList As SortedList = New SortedList
        ''' <summary>
        ''' Parsed copy of the file. It is reloaded from disk before every write, so edits that
        ''' other code makes to the file between writes survive unless a list entry overrides the
        ''' same key.
        ''' </summary>
        Private _oCfgDoc As System.Xml.XmlDocument = New System.Xml.XmlDocument

        Public Sub New(ByVal sAppSettingsFilePath As String)

            ' With no resolver, loading does not fetch external resources such as DTDs that the
            ' file refers to.
            _oCfgDoc.XmlResolver = Nothing
            _sAppFileName = sAppSettingsFilePath
            'Lower-cases all keys in the appSettings file so that
            'they can be looked up without regard to case
            fixConfigDoc()
            'Copy all of the appSettings into a collection. This is done to
            'streamline item accessing when it is called from the GetValue()
            'function.
            loadConfigDoc()
            _bDisposed = False
        End Sub

        Public Function GetValue(ByVal sKey As String) As String
            Dim sTheValue As String

            ' Lower-casing matches the keys that loadConfigDoc stores, so "Server" and "SERVER"
            ' find the same entry; a key not in the list gives Nothing, not an empty string.
            sKey = sKey.ToLower()
            If Me._oAppSettingsList.ContainsKey(sKey) Then
                'If the value exists in the collection, it is read from the
                'collection. Otherwise, Nothing is returned.
                sTheValue = Me._oAppSettingsList.GetByIndex(Me._oAppSettingsList.IndexOfKey(sKey))
            Else
                sTheValue = Nothing
            End If

            Return sTheValue
        End Function

        ''' <summary>
        ''' Changes stay in memory until Dispose, finalization or RemoveKey writes them to the file.
        ''' </summary>
        Public Sub SetValue(ByVal sKey As String, _
                            ByVal sValue As String)

            ' Keys are lower-cased as in GetValue; an existing key is overwritten in place and a
            ' new one is added, so the list never holds two entries that differ only in case.
            sKey = sKey.ToLower
            If Me._oAppSettingsList.ContainsKey(sKey) Then
                Me._oAppSettingsList.SetByIndex(Me._oAppSettingsList.IndexOfKey(sKey), sValue)
            Else
                Me._oAppSettingsList.Add(sKey, sValue)
            End If
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            If _bDisposed Then Exit Sub
            ' The flag is set only after a successful save, so if saving throws, the object stays
            ' undisposed and the finalizer will try to write again.
            saveConfigDoc()
            _bDisposed = True
            ' The file has just been written, so the finalizer would only repeat the work.
            GC.SuppressFinalize(Me)
        End Sub

        ''' <summary>
        ''' Settings never disposed (the program's identity keeps its own to the end) are written
        ''' when the object is finalized.
        ''' </summary>
        Protected Overrides Sub Finalize()
            Dispose()
        End Sub

        Public Sub RemoveKey(ByVal sKey As String)
            Dim oAppConfigInfo As System.IO.FileInfo
            Dim oXmlTextWriter As System.Xml.XmlTextWriter

            sKey = sKey.ToLower()
            Try
                ' Pending SetValue changes are written first, because loadConfigDoc at the end
                ' clears the list and refills it from the file, which would drop any value not yet
                ' saved.
                Call saveConfigDoc()
                _oCfgDoc.Load(_sAppFileName)
                oAppConfigInfo = New System.IO.FileInfo(_sAppFileName)
                ' saveConfigDoc has just set the file read-only again, so the flag is cleared
                ' before the rewrite.
                oAppConfigInfo.Attributes = oAppConfigInfo.Attributes And Not System.IO.FileAttributes.ReadOnly
                removeElement(sKey)

                oXmlTextWriter = New System.Xml.XmlTextWriter(_sAppFileName, Nothing)
                oXmlTextWriter.Formatting = System.Xml.Formatting.Indented

                _oCfgDoc.WriteTo(oXmlTextWriter)

                oXmlTextWriter.Flush()
                oXmlTextWriter.Close()

                oAppConfigInfo.Attributes = oAppConfigInfo.Attributes Or System.IO.FileAttributes.ReadOnly

                ' The list is rebuilt from the file so the removed key is gone from it too;
                ' otherwise the next save would add the element back.
                loadConfigDoc()
            Finally
                oAppConfigInfo = Nothing
                oXmlTextWriter = Nothing
            End Try
        End Sub

        Public Function HasKey(ByVal sKey As String) As Boolean
            sKey = sKey.ToLower()
            If _oAppSettingsList.ContainsKey(sKey) Then
                Return True
            Else
                Return False
            End If
        End Function

        Private Sub SetConfigDocValue(ByVal key As String, ByVal value As String)
            ' Both XPath searches begin with //, so they cover the whole document rather than only
            ' the children of appSettings, and only the first match is updated.
            _oNode = _oCfgDoc.SelectSingleNode("//appSettings")
            If _oNode Is Nothing Then Throw New InvalidOperationException("appSettings section not found")
            Dim element As System.Xml.XmlElement = CType(_oNode.SelectSingleNode("//add[@key=" & xpathLiteral(key) & "]"), System.Xml.XmlElement)
            ' A key not yet in the file gets a new add element, carrying both attributes, appended
            ' to appSettings.
            If element Is Nothing Then
                element = _oCfgDoc.CreateElement("add")
                element.SetAttribute("key", key)
                element.SetAttribute("value", value)
                Call _oNode.AppendChild(element)
            Else
                Call element.SetAttribute("value", value)
            End If
        End Sub

        Private Shared Function xpathLiteral(ByVal s As String) As String
            ' Picks the XPath quoting that cannot end the literal early: abc gives 'abc', O'Neil
            ' gives "O'Neil", and a'b"c, which has both kinds of quote, gives
            ' concat('a',"'",'b"c').
            If Not s.Contains("'") Then Return "'" & s & "'"
            If Not s.Contains("""") Then Return """" & s & """"
            Return "concat('" & s.Replace("'", "',""'"",'") & "')"
        End Function

        Private Sub removeElement(ByVal elementKey As String)
            _oNode = _oCfgDoc.SelectSingleNode("//appSettings")
            If _oNode Is Nothing Then Throw New InvalidOperationException("appSettings section not found")
            Call _oNode.RemoveChild(_oNode.SelectSingleNode("//add[@key=" & xpathLiteral(elementKey) & "]"))
        End Sub

        Private Sub saveConfigDoc()
            Dim oAppConfigInfo As System.IO.FileInfo
            Dim oXmlTextWriter As System.Xml.XmlTextWriter

            Try
                oAppConfigInfo = New System.IO.FileInfo(_sAppFileName)
                oAppConfigInfo.Attributes = oAppConfigInfo.Attributes And Not System.IO.FileAttributes.ReadOnly
                ' Reloading discards the document's earlier state; the loop then applies every
                ' list entry, so list values replace file values for the same key and file-only
                ' keys are kept.
                _oCfgDoc.Load(_sAppFileName)

                For inx As Integer = 0 To Me._oAppSettingsList.Count - 1
                    Call SetConfigDocValue(Me._oAppSettingsList.GetKey(inx), Me._oAppSettingsList.GetByIndex(inx))
                Next

                ' Passing Nothing as the encoding makes XmlTextWriter write UTF-8.
                oXmlTextWriter = New System.Xml.XmlTextWriter(_sAppFileName, Nothing)
                oXmlTextWriter.Formatting = System.Xml.Formatting.Indented
                _oCfgDoc.WriteTo(oXmlTextWriter)
                oXmlTextWriter.Flush()
                oXmlTextWriter.Close()

                oAppConfigInfo.Attributes = oAppConfigInfo.Attributes Or System.IO.FileAttributes.ReadOnly
            Finally
                oAppConfigInfo = Nothing
                oXmlTextWriter = Nothing
            End Try
        End Sub

        Private Sub loadConfigDoc()
            Dim oXmlReader As System.Xml.XmlNodeReader = Nothing
            Dim sKey As String = ""
            Dim sValue As String = ""

            Try
                _oCfgDoc.Load(_sAppFileName)
                oXmlReader = New System.Xml.XmlNodeReader(_oCfgDoc)
                Me._oAppSettingsList.Clear()
                ' Every element with attributes anywhere in the document is examined, not only
                ' those under appSettings; one with a key attribute becomes an entry, and a
                ' missing value attribute gives an empty string.
                Do While oXmlReader.Read
                    If oXmlReader.HasAttributes Then
                        If oXmlReader.GetAttribute("key") IsNot Nothing Then
                            sKey = oXmlReader.GetAttribute("key").ToLower()
                        End If
                        If oXmlReader.GetAttribute("value") IsNot Nothing Then
                            sValue = oXmlReader.GetAttribute("value")
                        End If
                        If sKey <> "" Then
                            ' For duplicate keys, including ones that differ only in case, the
                            ' first element in document order wins.
                            If (Not Me._oAppSettingsList.ContainsKey(sKey)) Then
                                Me._oAppSettingsList.Add(sKey, sValue)
                            End If
                        End If
                        ' Reset so that a key or value from one element never carries over to the
                        ' next.
                        sKey = ""
                        sValue = ""
                    End If
                Loop
            Finally
                If Not oXmlReader Is Nothing Then
                    oXmlReader.Close()
                End If
            End Try
        End Sub

        Private Sub fixConfigDoc()
            Dim srTemp As IO.StreamReader
            Dim srWrite As IO.StreamWriter
            Dim sBuffer As String = ""
            Dim sTrimmedLine As String = ""
            Dim sConfigFileContents As String = ""
            Dim sValue As String
            Dim appConfigInfo As System.IO.FileInfo

            Try
                appConfigInfo = New System.IO.FileInfo(_sAppFileName)
                appConfigInfo.Attributes = appConfigInfo.Attributes And Not System.IO.FileAttributes.ReadOnly

                srTemp = New IO.StreamReader(_sAppFileName)
                Do While (srTemp.Peek >= 0)
                    sBuffer = srTemp.ReadLine()
                    sTrimmedLine = sBuffer.Trim()
                    ' A line is changed only if, after trimming, it starts with <add key=" and
                    ' contains at least two double quotes, so the text up to the second quote can
                    ' be cut out.
                    If sTrimmedLine.StartsWith("<add key=""") AndAlso sTrimmedLine.IndexOf(""""c) <> sTrimmedLine.LastIndexOf(""""c) Then
                        ' For the line <add key="MyKey" value="X"/>, the tail after the first
                        ' quote is MyKey" value="X"/>; the part before its first quote, MyKey, is
                        ' lower-cased and the line is rebuilt as <add key="mykey" value="X"/> with
                        ' its indentation kept.
                        sValue = sBuffer.Substring(sBuffer.IndexOf(""""c) + 1)
                        sConfigFileContents = sConfigFileContents & _
                            Left(sBuffer, sBuffer.IndexOf(""""c) + 1) & _
                            Left(sValue, sValue.IndexOf(""""c)).ToLower() & _
                            sValue.Substring(sValue.IndexOf(""""c), sValue.Length - sValue.IndexOf(""""c)) & _
                            ControlChars.Cr
                    Else
                        ' Other lines are copied unchanged. Lines are rejoined with a carriage
                        ' return, and the last one is trimmed off below.
                        sConfigFileContents = sConfigFileContents & sBuffer & ControlChars.Cr
                    End If
                Loop
                srTemp.Close()
                sConfigFileContents = Left(sConfigFileContents, sConfigFileContents.Length - 1)

                ' The file is rewritten with lower-cased keys so that the exact XPath key match in
                ' SetConfigDocValue and removeElement finds existing elements instead of appending
                ' duplicates.
                srWrite = New System.IO.StreamWriter(_sAppFileName)
                srWrite.Write(sConfigFileContents)
                srWrite.Close()

                appConfigInfo.Attributes = appConfigInfo.Attributes Or System.IO.FileAttributes.ReadOnly

            Finally
                appConfigInfo = Nothing
            End Try
        End Sub


    End Class
End Namespace
