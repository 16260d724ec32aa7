Imports System.IO
Imports System.Threading
Imports DrateRex.BL
Imports DrateRex.BL.CymeNia
Imports DrateRex.BL.Security
Imports Normetra.Utils
Imports Xunit

''' <summary>
''' The jobs that reach the outside services, through the client's classes against the running server
''' and the stand-ins: the claims-management login and an award's line items (ADMS), a document stored
''' and read back through the server, and an error raised on the client reaching the error log (EDCSvc).
''' </summary>
<Collection("Desktop")>
Public Class OutsideServicesTests

    ' A name no earlier run has used, so a rerun against the same database finds its own rows.
    Private Shared ReadOnly sRun As String = Guid.NewGuid().ToString("N").Substring(0, 6)

    <Fact>
    Public Sub AClaimsManagementLoginGivesTheUsersTokenAndTheAwardsLineItemsComeWithTheirBudgets()
        Dim oIdentity As RIAAIdentity = SignIn(1, "admin", "riaa")

        ' As the claims-management login form does, here with the other claims user of the service.
        RIAAWServiceProxy.ADMS_AuthorizeUser("claims.worker", "Claims2")

        Assert.Equal(New Guid("0B7C4E19-8A2D-4F35-9E61-C5D3A8F20B47"), oIdentity.ADMS_UserToken)
        ' As the award balances screen does for the sample award.
        Dim oItems As DataTable = RIAAWServiceProxy.ADMS_GetLineItemsAndBudgetDetails(1001)
        Dim oBudgets = oItems.Rows.Cast(Of DataRow)().ToDictionary(Function(r) CInt(r("ProgramLineItemKey")), Function(r) CDec(r("BudgetAmount")))
        Assert.Equal(2, oBudgets.Count)
        Assert.Equal(50000D, oBudgets(601))
        Assert.Equal(20000D, oBudgets(602))
    End Sub

    <Fact>
    Public Sub ADocumentSavedWithItsBytesIsListedForItsEntityAndReadBackByItsPath()
        SignIn(1, "admin", "riaa")
        Dim oDS As New DataSet
        Dim oDT As DataTable = oDS.Tables.Add("Documents")
        For Each sCol As String In {"DocumentName", "RelativeStoragePath", "FileName"}
            oDT.Columns.Add(sCol, GetType(String))
        Next
        oDT.Columns.Add("DocumentTypeKey", GetType(Integer))
        oDT.Columns.Add("EntityKey", GetType(Integer))
        oDT.Columns.Add("dteAdded", GetType(Date))
        oDT.Columns.Add("DocumentStream", GetType(Byte()))
        Dim bBill As Byte() = Text.Encoding.ASCII.GetBytes("Utility bill " & sRun)
        oDT.Rows.Add("Bill " & sRun, "1401\bills", sRun & ".txt", 2, 1401, Date.Now, bBill)

        RIAAWServiceProxy.SaveDocuments(Compression.CompressDataSet(oDS))

        Dim oList As DataTable = Compression.DecompressDataSet(RIAAWServiceProxy.GetDocumentList(1401)).Tables("Documents")
        Dim oSaved As DataRow = oList.Rows.Cast(Of DataRow)().Single(Function(r) CStr(r("DocumentName")) = "Bill " & sRun)
        Assert.Equal("Utility bill", oSaved("DocumentTypeName"))
        Assert.Equal(bBill, RIAAWServiceProxy.GetDocument(CStr(oSaved("RelativeStoragePath")), CStr(oSaved("FileName")), CStr(oSaved("DocumentName"))))
        ' A document that was never stored gives nothing.
        Assert.Null(RIAAWServiceProxy.GetDocument("1401\bills", "none" & sRun & ".txt", "None"))
    End Sub

    <Fact>
    Public Sub AnErrorRaisedOnTheClientReachesTheErrorLog()
        SignIn(1, "admin", "riaa")
        Dim sLog As String = Path.Combine(FileSystem.ApplicationPath(), "../../../testresults/site/edcsvc/App_Data/EDCErrors.log")

        Dim oException As New RIAAException("Test error " & sRun)

        ' The report is sent without waiting for the answer.
        Dim dUntil As Date = Date.Now.AddSeconds(10)
        Do Until (File.Exists(sLog) AndAlso File.ReadAllText(sLog).Contains("ErrDesc=Test error " & sRun)) OrElse Date.Now > dUntil
            Thread.Sleep(200)
        Loop
        Dim sEntry As String = File.ReadAllLines(sLog).Single(Function(s) s.Contains("ErrDesc=Test error " & sRun))
        Assert.Contains("ErrUser=admin", sEntry)
        Assert.Contains("ErrAgencyKey=1", sEntry)
    End Sub

End Class
