Imports System
Imports System.DirectoryServices
Imports System.Text
Imports System.Collections

Namespace Utils
	Public Class LDAP

		''' <summary>
		''' Finds the user by sAMAccountName in the default naming context, then lists the names of
		''' the groups in the user's tokenGroups. Groups that cannot be read are skipped silently.
		''' tokenGroups is a constructed attribute, so it has to be requested explicitly through
		''' RefreshCache.
		''' </summary>
		Public Shared Function GetGroups(username As String) As ArrayList
			Dim dn As String = ""
			Dim groups As ArrayList = New ArrayList()
			Dim sid As Byte()
			Dim user As DirectoryEntry

			' rootDSE supplies the naming context of the domain this process connects to.
			Dim rootDSE As DirectoryEntry = New DirectoryEntry("LDAP://rootDSE")
			Dim defaultNamingContext As String = rootDSE.Properties("defaultNamingContext")(0)
			user = New DirectoryEntry("LDAP://" & defaultNamingContext)
			Dim adSearch As DirectorySearcher = New DirectorySearcher(user)

			' The username is escaped so filter characters in it cannot change the search.
			adSearch.Filter = "(sAMAccountName=" & EscapeFilterValue(username) & ")"
			adSearch.PropertiesToLoad.Add("distinguishedName")

			Dim rs As SearchResult = adSearch.FindOne()
			If Not (rs Is Nothing) Then
				dn = rs.Properties("distinguishedName")(0)
			End If

			'Retrieve User LDAP Object
			user = New DirectoryEntry("LDAP://" & dn)

			'Load all related properties for user
			user.RefreshCache(New String() {"tokenGroups"})

			'Get all related sids
			Dim sids As PropertyValueCollection = user.Properties("tokenGroups")
			Dim i As Integer

			For i = 0 To sids.Count - 1
				sid = CType(sids(i), Byte())
				Dim ldapSid As String = ConvertToOctetString(sid)
				' The <SID=hex> form binds straight to the object by its SID, with no search.
				' Bytes 01 05 give "<SID=0105>".
				Dim groupSid As String = String.Format("<SID={0}>", ldapSid)

				Dim group As DirectoryEntry = Nothing

				Try
					' Retrieve LDAP Object from SID
					group = New DirectoryEntry("LDAP://" & groupSid)
					groups.Add(group.Properties("sAMAccountName").Value.ToString())
				Catch unauthorized As Exception
					' The most common Exception here is an access denied :
					'                     - which can be avoided if you run the tool
					'                       under an account with Read access on all groups
				Finally
					group.Dispose()
				End Try
			Next i

			user.Dispose()

			Return groups
		End Function

		' Escape the characters that have a meaning in an LDAP search filter
		Private Shared Function EscapeFilterValue(value As String) As String
			Dim escaped As New Text.StringBuilder()

			' Each special character becomes a backslash and its two hex digits, so "a*b" becomes
			' "a\2ab". Nothing gives an empty string.
			If value Is Nothing Then Return String.Empty
			For Each ch As Char In value
				Select Case ch
					Case "\"c : escaped.Append("\5c")
					Case "*"c : escaped.Append("\2a")
					Case "("c : escaped.Append("\28")
					Case ")"c : escaped.Append("\29")
					Case ChrW(0) : escaped.Append("\00")
					Case Else : escaped.Append(ch)
				End Select
			Next

			Return escaped.ToString()
		End Function

		' Convert Byte array to an upper-case hexadecimal string
		Public Shared Function ConvertToOctetString(value As Byte()) As String
			' No separators, upper-case digits, which is the form the <SID=...> binding in
			' GetGroups is built from.
			Return ConvertToOctetString(value, False, True)
		End Function

		''' <summary>
		''' Converts a tokenGroups byte array to a string representation of the tokens
		''' </summary>
		''' <param name="values">Input byte array</param>
		''' <param name="isAddBackslash">Add backslash for each character</param>
		''' <param name="isUpperCase">Convert the characters to upper case</param>
		Public Shared Function ConvertToOctetString(values As Byte(), isAddBackslash As Boolean, isUpperCase As Boolean) As String
			Dim octet As Text.StringBuilder
			Dim resultType As String
			Dim i As Integer
			Dim backslash As String

			If (isAddBackslash) Then
				backslash = "\"
			Else
				backslash = String.Empty
			End If

			If (isUpperCase) Then
				resultType = "X2"
			Else
				resultType = "x2"
			End If

			' Pre-allocate the amount of space needed for the stringbuilder
			octet = New Text.StringBuilder(values.Length * (2 + backslash.Length))

			' Add each byte to the StringBuilder
			For i = 0 To values.Length - 1
				' With isAddBackslash, {1, 171} gives "\01\ab" in lower case, or "\01\AB" in upper
				' case.
				octet.Append(backslash)
				octet.Append(values(i).ToString(resultType))
			Next i

			Return octet.ToString()
		End Function
	End Class


End Namespace
