Imports Xunit

''' <summary>
''' Each test builds its own ConfiguredDAC, so the encryption level set in its constructor governs
''' both the connection string read and the encrypt and decrypt calls.
''' </summary>
Public Class DataAccessTests

    ' The DAC as the server's classes use it: the connection string is built from the config keys.
    Private Class ConfiguredDAC
        Inherits Normetra.Data.DAC

        ''' <summary>
        ''' EncryptionLevel is set before any member is used, so the connection string and both
        ''' cipher calls use the level passed in.
        ''' </summary>
        Public Sub New(ByVal nLevel As Integer)
            EncryptionLevel = nLevel
        End Sub

        Public ReadOnly Property ConnectionString() As String
            Get
                ' The getter sets the inherited ConnTimeout and then hands back the inherited
                ' _sConn field unchanged, so the tests see the string exactly as the base class
                ' holds it.
                ConnTimeout = 15
                Return _sConn
            End Get
        End Property
    End Class

    <Fact>
    Public Sub ConfiguredPasswordIsDecryptedIntoTheConnectionString()
        Dim oDAC As New ConfiguredDAC(1)
        Dim sConn As String = oDAC.ConnectionString
        Assert.Contains("Password=SqlPwd1;", sConn)
        Assert.Contains("User ID=riaa;", sConn)
        Assert.Contains("Data Source=127.0.0.1,14330;", sConn)
    End Sub

    <Theory>
    <InlineData(1)>
    <InlineData(2)>
    Public Sub EncryptThenDecryptGivesThePassword(ByVal nLevel As Integer)
        Dim oDAC As New ConfiguredDAC(nLevel)
        Dim sSecret As String = "Riaa;Pwd 2026!"
        ' The secret holds a semicolon and a space, the characters that separate and pad
        ' connection-string entries. NotEqual proves encrypt changed the text, and Equal proves
        ' decrypt at the same level restores every character.
        Dim sEncrypted As String = oDAC.encrypt(sSecret)
        Assert.NotEqual(sSecret, sEncrypted)
        Assert.Equal(sSecret, oDAC.decrypt(sEncrypted))
    End Sub

End Class
