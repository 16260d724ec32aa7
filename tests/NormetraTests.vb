Imports Normetra.Utils
Imports Xunit

Public Class NormetraTests

    ' Client and server exchange DataSets as compressed XML with their schema.
    <Fact>
    Public Sub CompressedDataSetRoundTripKeepsSchemaValuesAndCheckSum()
        Dim oDS As New DataSet("UsersData")
        Dim oDT As DataTable = oDS.Tables.Add("Users")
        oDT.Columns.Add("UserKey", GetType(Integer))
        oDT.Columns.Add("Login", GetType(String))
        oDT.Columns.Add("dteFiscalStart", GetType(Date))
        oDT.Columns.Add("MatrixAdder", GetType(Decimal))
        oDT.Rows.Add(7, "jdoe", New Date(2026, 10, 1, 8, 30, 0), 12.5D)
        oDT.Rows.Add(8, "o'hara", New Date(2025, 2, 28), 0D)
        oDT.ExtendedProperties("CheckSum") = "4711"

        Dim bData As Byte() = Compression.CompressDataSet(oDS)
        Dim oBack As DataSet = Compression.DecompressDataSet(bData)

        Dim oBackDT As DataTable = oBack.Tables("Users")
        Assert.Equal(GetType(Integer), oBackDT.Columns("UserKey").DataType)
        Assert.Equal(GetType(Date), oBackDT.Columns("dteFiscalStart").DataType)
        Assert.Equal(2, oBackDT.Rows.Count)
        Assert.Equal("o'hara", oBackDT.Rows(1)("Login"))
        Assert.Equal(New Date(2026, 10, 1, 8, 30, 0), oBackDT.Rows(0)("dteFiscalStart"))
        Assert.Equal(12.5D, oBackDT.Rows(0)("MatrixAdder"))
        Assert.Equal("4711", oBackDT.ExtendedProperties("CheckSum"))
    End Sub

    ' A name with an accent keeps its letters through the compressed XML both ways.
    <Fact>
    Public Sub CompressedDataSetRoundTripKeepsAccentedLetters()
        Dim oDS As New DataSet("ApplicationData")
        oDS.Tables.Add("Members").Columns.Add("LastName", GetType(String))
        oDS.Tables(0).Rows.Add("Nuñez-Gérard")

        Dim oBack As DataSet = Compression.DecompressDataSet(Compression.CompressDataSet(oDS))

        Assert.Equal("Nuñez-Gérard", oBack.Tables("Members").Rows(0)("LastName"))
    End Sub

    ' The agency picked at the first start is set in the settings and never disposed (the identity
    ' keeps them to the program's end): it is in the file once the settings are finalized.
    <Fact>
    Public Sub ASettingChangedAndNeverDisposedIsWrittenWhenTheSettingsAreFinalized()
        Dim sFile As String = IO.Path.GetTempFileName()
        IO.File.WriteAllText(sFile, "<?xml version=""1.0""?>" & vbCrLf & "<configuration><appSettings>" & vbCrLf & "<add key=""AgencyKey"" value=""-1"" />" & vbCrLf & "</appSettings></configuration>")

        ' Made on a thread of its own, so that no stack keeps the settings after it.
        Dim oThread As New Threading.Thread(Sub() Call New AppSettings(sFile).SetValue("AgencyKey", "2"))
        oThread.Start() : oThread.Join()
        GC.Collect() : GC.WaitForPendingFinalizers()

        Assert.Equal("2", New AppSettings(sFile).GetValue("AgencyKey"))
    End Sub

    ' Reading the settings lower-cases the keys in the file; a key written in single quotes keeps
    ' its value as it is.
    <Fact>
    Public Sub ASettingWithItsKeyInSingleQuotesKeepsTheCaseOfItsValue()
        Dim sFile As String = IO.Path.GetTempFileName()
        IO.File.WriteAllText(sFile, "<?xml version=""1.0""?>" & vbCrLf & "<configuration><appSettings>" & vbCrLf & "<add key='Vendors' value=""suppdata\Vendors.riaa"" />" & vbCrLf & "</appSettings></configuration>")

        Assert.Equal("suppdata\Vendors.riaa", New AppSettings(sFile).GetValue("vendors"))
        Assert.Contains("value=""suppdata\Vendors.riaa""", IO.File.ReadAllText(sFile))
    End Sub

End Class
