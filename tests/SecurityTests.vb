Imports System.IO
Imports System.Threading
Imports DrateRex.BL.Security
Imports Normetra.Utils
Imports Xunit

''' <summary>
''' The Desktop collection runs these tests one at a time together with the other classes in it,
''' which matters because each test rewrites the shared settings and cache files and the thread's
''' principal.
''' </summary>
<Collection("Desktop")>
Public Class SecurityTests

    ' The user's local settings file and the cached users and locations data, as the start leaves them.
    Private Shared Function NewIdentity() As RIAAIdentity
        ' Rewrites the settings file to point at two cache files, writes a one-user Users table
        ' and a one-location Locations table into them, and returns a new identity that reads this
        ' setup.
        Dim sAppPath As String = FileSystem.ApplicationPath()
        Dim sSettings As String = sAppPath & "riaa.settings.config"
        ' An identity writes its settings file when finalized: that is over before the file is reset.
        GC.Collect() : GC.WaitForPendingFinalizers()
        ' File.WriteAllText throws on a read-only file, so the attribute is cleared first; a
        ' missing file is simply created.
        If File.Exists(sSettings) Then File.SetAttributes(sSettings, FileAttributes.Normal)
        File.WriteAllText(sSettings, "<?xml version=""1.0""?><configuration><appSettings>" &
            "<add key=""usersdata"" value=""suppdata\rusers.riaa"" />" &
            "<add key=""agencylocationsdata"" value=""suppdata\rlocations.riaa"" />" &
            "</appSettings></configuration>")

        Dim oUsers As New DataSet
        Dim oDT As DataTable = oUsers.Tables.Add("Users")
        For Each sCol As String In New String() {"Login", "PWD", "Roles", "AgencyName", "AAANmbr", "FirstName", "LastName",
                "Initials", "Email", "FullName", "FullNameReversed", "ADMS_WebServiceURL"}
            oDT.Columns.Add(sCol, GetType(String))
        Next
        For Each sCol As String In New String() {"UserKey", "AgencyKey", "DefaultLocationKey", "ProgramCK", "StatusCategoryKey",
                "SummerFillCK", "SummerCoolCK", "CentralAppCK", "ADMS_OrganizationKey"}
            oDT.Columns.Add(sCol, GetType(Integer))
        Next
        For Each sCol As String In New String() {"Active", "IsEAPUser", "IsState", "OnlySingleLocation"}
            oDT.Columns.Add(sCol, GetType(Boolean))
        Next
        For Each sCol As String In New String() {"ElectricAdder", "MatrixAdder", "MatrixAmountPer"}
            oDT.Columns.Add(sCol, GetType(Double))
        Next
        oDT.Columns.Add("dteFiscalStart", GetType(Date))
        oDT.Columns.Add("EAPMessagesViewedDate", GetType(Date))
        oDT.Columns.Add("ADMS_UserToken", GetType(Guid))
        oDT.Columns.Add("ADMS_WebServiceAuthToken", GetType(Guid))
        Dim oRow As DataRow = oDT.NewRow()
        ' The password is stored as an identity's own EncryptPassword makes it, so the login with
        ' "Secret1" matches it, and the test with "secret1" shows the comparison is
        ' case-sensitive.
        oRow("Login") = "jdoe" : oRow("PWD") = New RIAAIdentity().EncryptPassword("Secret1")
        oRow("Roles") = "Intake" : oRow("AgencyName") = "County Action Agency" : oRow("AAANmbr") = "A1"
        oRow("FirstName") = "Jane" : oRow("LastName") = "Doe"
        ' DefaultLocationKey 11 is the key of the only location row written below, which is how
        ' the signed-in identity's CurrentLocationName comes out as "Main Office".
        oRow("UserKey") = 7 : oRow("AgencyKey") = 3 : oRow("DefaultLocationKey") = 11
        oRow("ProgramCK") = 1 : oRow("StatusCategoryKey") = 1 : oRow("SummerFillCK") = 1 : oRow("SummerCoolCK") = 1 : oRow("CentralAppCK") = 1
        oRow("Active") = True : oRow("IsEAPUser") = True : oRow("IsState") = False : oRow("OnlySingleLocation") = False
        oRow("ElectricAdder") = 0 : oRow("MatrixAdder") = 0 : oRow("MatrixAmountPer") = 0
        oRow("dteFiscalStart") = New Date(2026, 10, 1) : oRow("EAPMessagesViewedDate") = New Date(2026, 12, 1)
        oDT.Rows.Add(oRow)
        Compression.CompressDataSetToFile(oUsers, sAppPath & "suppdata\rusers.riaa")

        Dim oLocations As New DataSet
        Dim oLoc As DataTable = oLocations.Tables.Add("Locations")
        oLoc.Columns.Add("AgencyLocationKey", GetType(Integer))
        oLoc.Columns.Add("LocationDesc", GetType(String))
        oLoc.Rows.Add(11, "Main Office")
        Compression.CompressDataSetToFile(oLocations, sAppPath & "suppdata\rlocations.riaa")

        ' The identity made for EncryptPassword is finalized here, so its settings write happens
        ' now and not while the returned identity is in use.
        GC.Collect() : GC.WaitForPendingFinalizers()
        Return New RIAAIdentity()
    End Function

    <Fact>
    Public Sub LoginWithTheRightPasswordSignsTheUserIn()
        Dim oIdentity As RIAAIdentity = NewIdentity()
        RIAAPrincipal.Start(oIdentity)
        AnswerLoginForm("jdoe", "Secret1")

        ' Start comes before the login form is answered and Login is called, in both tests.
        RIAAPrincipal.Login()

        ' Assert.Same checks that Login puts this very started identity on the thread's principal,
        ' not a copy.
        Assert.Same(oIdentity, Thread.CurrentPrincipal.Identity)
        Assert.True(oIdentity.IsAuthenticated)
        Assert.Equal(7, oIdentity.UserKey)
        Assert.Equal("Main Office", oIdentity.CurrentLocationName)
        Assert.True(Thread.CurrentPrincipal.IsInRole("Intake"))
    End Sub

    <Fact>
    Public Sub LoginWithAWrongPasswordIsRefused()
        Dim oIdentity As RIAAIdentity = NewIdentity()
        RIAAPrincipal.Start(oIdentity)
        AnswerLoginForm("jdoe", "secret1")

        ' ThrowsAny accepts any exception type; only the exact message, with its two spaces, is
        ' checked.
        Dim ex As Exception = Assert.ThrowsAny(Of Exception)(Sub() RIAAPrincipal.Login())

        Assert.Equal("Invalid User Name or Password.  RIAA will now close.", ex.Message)
        Assert.False(oIdentity.IsAuthenticated)
    End Sub

End Class
