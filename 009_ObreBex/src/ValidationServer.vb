Imports System.Data.SqlClient

''' <summary>
''' Runs the stored-procedure lookups that check a benefit application against existing records.
''' These are duplicate searches for heads of household and members by name, SSN, demographics or
''' address, a client search, and checks for earlier summer fill, air conditioner claims and account
''' numbers. Each search gets a command from getRoeCommand, names the procedure, adds its own
''' parameters and then the shared agency, skip and year filters from AddCommonParameters. RunSearch
''' then returns the first result table compressed to bytes. The scalar checks instead read an
''' output parameter after runSP and turn a database null into a default.
''' </summary>
Public Class ValidationServer
    Inherits Base

    ''' <summary>
    ''' Appends the filter parameters shared by the validation queries; these names must match those
    ''' in the command's SQL.
    ''' </summary>
    Private Sub AddCommonParameters(ByRef oCmd As SqlCommand, ByVal AgencyKey As Integer, _
                                    ByVal JustThisAgency As Boolean, ByVal ApplicationKeyToSkip As Integer, _
                                    Optional ByVal ProgramYear As Integer = 0)
        ' The long SqlParameter constructor sets name, type, size, input direction, not nullable,
        ' zero precision and scale, no source column, current row version and the value; only the
        ' name, type, size and value differ between the three.
        With oCmd
            .Parameters.Add(New SqlParameter("@AgencyKey", SqlDbType.Int, 4, ParameterDirection.Input, _
                                False, 0, 0, Nothing, DataRowVersion.Current, AgencyKey))
            .Parameters.Add(New SqlParameter("@JustThisAgency", SqlDbType.Bit, 1, ParameterDirection.Input, _
                                False, 0, 0, Nothing, DataRowVersion.Current, JustThisAgency))
            ' The SQL name is @AppKeyToSkip, not the argument's name, so a rename on either side
            ' must keep this string in step with the procedures.
            .Parameters.Add(New SqlParameter("@AppKeyToSkip", SqlDbType.Int, 4, ParameterDirection.Input, _
                                False, 0, 0, Nothing, DataRowVersion.Current, ApplicationKeyToSkip))
            ' Zero means no year: @ProgramYear is then left off entirely, so the SQL must work
            ' without it, and year 0 cannot be sent.
            If ProgramYear <> 0 Then
                .Parameters.Add(New SqlParameter("@ProgramYear", SqlDbType.Int, 4, ParameterDirection.Input, _
                                False, 0, 0, Nothing, DataRowVersion.Current, ProgramYear))
            End If
        End With
    End Sub

    ''' <summary>
    ''' Runs one of the duplicate searches below and returns its rows compressed.
    ''' </summary>
    Private Function RunSearch(ByVal oCmd As SqlCommand) As Byte()
        ' Only the first result set is kept; further result sets are discarded, and a procedure
        ' that returns none makes Tables(0) throw.
        Dim oDT As DataTable = runSPDS(oCmd, Nothing, True).Tables(0)
        Return Normetra.Utils.Compression.CompressDataTable(oDT)
    End Function

    ''' <summary>
    ''' Name values go in as VarChar(50), and ADO.NET cuts longer input strings to the declared
    ''' size, so a 60-character last name is searched on its first 50 characters.
    ''' </summary>
    Public Function GetHOHByName(ByVal sFirstName As String, ByVal sLastName As String, ByVal AgencyKey As Integer, _
                                 ByVal JustThisAgency As Boolean, ByVal ApplicationKeyToSkip As Integer, Optional ByVal ProgramYear As Integer = 0) As Byte()
        Dim oCmd As SqlCommand = getRoeCommand()
        oCmd.CommandText = "HOHByName_sel"
        oCmd.Parameters.Add("@FirstName", SqlDbType.VarChar, 50).Value = sFirstName
        oCmd.Parameters.Add("@LastName", SqlDbType.VarChar, 50).Value = sLastName
        ' The search-specific parameters are added first and the shared filters after, so each
        ' search only has to supply its own criteria.
        AddCommonParameters(oCmd, AgencyKey, JustThisAgency, ApplicationKeyToSkip, ProgramYear)
        Return RunSearch(oCmd)
    End Function

    Public Function GetHOHBySSN(ByVal sSSN As String, ByVal AgencyKey As Integer, ByVal JustThisAgency As Boolean, _
                                ByVal ApplicationKeyToSkip As Integer, Optional ByVal ProgramYear As Integer = 0) As Byte()
        Dim oCmd As SqlCommand = getRoeCommand()
        oCmd.CommandText = "HOHBySSN_sel"
        ' The SSN is passed as given, with no dash stripping, into nine characters, so
        ' "123-45-6789" would be cut to "123-45-67"; callers must send bare digits, unlike
        ' GetClientSearch.
        oCmd.Parameters.Add("@SSN", SqlDbType.VarChar, 9).Value = sSSN
        AddCommonParameters(oCmd, AgencyKey, JustThisAgency, ApplicationKeyToSkip, ProgramYear)
        Return RunSearch(oCmd)
    End Function

    Public Function GetHOHByDemographics(ByVal sFirstName As String, ByVal sLastName As String, ByVal dDOB As Date, ByVal AgencyKey As Integer, _
                                         ByVal JustThisAgency As Boolean, ByVal ApplicationKeyToSkip As Integer, Optional ByVal ProgramYear As Integer = 0) As Byte()
        Dim oCmd As SqlCommand = getRoeCommand()
        oCmd.CommandText = "HOHByDemographics_sel"
        oCmd.Parameters.Add("@FirstName", SqlDbType.VarChar, 50).Value = sFirstName
        oCmd.Parameters.Add("@LastName", SqlDbType.VarChar, 50).Value = sLastName
        ' SQL DateTime starts in 1753, so an unset Date (Date.MinValue, year 1) cannot be sent
        ' here and the call fails before the search runs.
        oCmd.Parameters.Add("@DOB", SqlDbType.DateTime).Value = dDOB
        AddCommonParameters(oCmd, AgencyKey, JustThisAgency, ApplicationKeyToSkip, ProgramYear)
        Return RunSearch(oCmd)
    End Function

    Public Function GetMembersBySSN(ByVal sSSN As String, ByVal AgencyKey As Integer, ByVal JustThisAgency As Boolean, _
                                    ByVal ApplicationKeyToSkip As Integer, Optional ByVal ProgramYear As Integer = 0) As Byte()
        Dim oCmd As SqlCommand = getRoeCommand()
        ' Same shape as GetHOHBySSN but against MembersBySSN_sel, which matches the SSN among
        ' household members.
        oCmd.CommandText = "MembersBySSN_sel"
        oCmd.Parameters.Add("@SSN", SqlDbType.VarChar, 9).Value = sSSN
        AddCommonParameters(oCmd, AgencyKey, JustThisAgency, ApplicationKeyToSkip, ProgramYear)
        Return RunSearch(oCmd)
    End Function

    Public Function GetHOHByAddress(ByVal sHouseNmbr As String, ByVal sStreet As String, ByVal sCity As String, ByVal AgencyKey As Integer, _
                                    ByVal JustThisAgency As Boolean, ByVal ApplicationKeyToSkip As Integer, Optional ByVal ProgramYear As Integer = 0) As Byte()
        Dim oCmd As SqlCommand = getRoeCommand()
        oCmd.CommandText = "HOHByAddress_sel"
        oCmd.Parameters.Add("@HouseNmbr", SqlDbType.VarChar, 20).Value = sHouseNmbr
        oCmd.Parameters.Add("@Address1", SqlDbType.VarChar, 100).Value = sStreet
        oCmd.Parameters.Add("@City", SqlDbType.VarChar, 50).Value = sCity
        AddCommonParameters(oCmd, AgencyKey, JustThisAgency, ApplicationKeyToSkip, ProgramYear)
        Return RunSearch(oCmd)
    End Function

    Public Function GetHOHByMembersSSN(ByVal sSSN As String, ByVal AgencyKey As Integer, ByVal JustThisAgency As Boolean, _
                                       ByVal ApplicationKeyToSkip As Integer, Optional ByVal ProgramYear As Integer = 0) As Byte()
        ' Delegates straight to GetMembersBySSN, so both methods return identical results for the
        ' same arguments.
        Return GetMembersBySSN(sSSN, AgencyKey, JustThisAgency, ApplicationKeyToSkip, ProgramYear)
    End Function

    ''' <summary>
    ''' The applications whose head of household has this SSN, in every agency (ForThisAgency marks
    ''' the agency's own); 0 for ProgramYear gives every year.
    ''' </summary>
    Public Function GetApplicationByHOH(ByVal sSSN As String, ByVal AgencyKey As Integer, ByVal ProgramYear As Integer) As Byte()
        Dim oCmd As SqlCommand = getRoeCommand()
        oCmd.CommandText = "ApplicationByHOH_sel"
        oCmd.Parameters.Add("@SSN", SqlDbType.VarChar, 9).Value = sSSN
        ' This query takes no JustThisAgency or skip filter; the agency key is sent on its own,
        ' per the summary, to mark the agency's own rows.
        oCmd.Parameters.Add("@AgencyKey", SqlDbType.Int).Value = AgencyKey
        ' Unlike AddCommonParameters, the year is always sent, so 0 reaches the procedure and
        ' means every year rather than being dropped.
        oCmd.Parameters.Add("@ProgramYear", SqlDbType.Int).Value = ProgramYear
        Return RunSearch(oCmd)
    End Function

    ''' <summary>
    ''' The client search: table Persons (PersonKey, LastName, FirstName, SSN, MaskedSSN, DOB) and table
    ''' Applications (ApplicationKey, PersonKey, AuditKey, dteApplication, ProgramYear, address, IsHOH)
    ''' joined on PersonKey.
    ''' </summary>
    Public Function GetClientSearch(ByVal sSSN As String, ByVal sFirstName As String, ByVal sLastName As String, ByVal sHouseNmbr As String, _
                                    ByVal sStreetAddress As String, ByVal bOnlyCurrentFiscalYear As Boolean, ByVal bOnlyHOH As Boolean, _
                                    ByVal AgencyKey As Integer, ByVal IsState As Boolean) As Byte()
        Dim oCmd As SqlCommand = getRoeCommand()
        With oCmd
            .CommandText = "ClientSearch_sel"
            ' Appending "" turns Nothing into an empty string before Replace, and the dashes and
            ' outer spaces are then removed: " 123-45-6789 " becomes "123456789".
            .Parameters.Add("@SSN", SqlDbType.VarChar, 11).Value = (sSSN & "").Replace("-", "").Trim()
            ' Appending "" makes sure each text parameter carries a string, empty when the caller
            ' passed Nothing, instead of a null value.
            .Parameters.Add("@FirstName", SqlDbType.VarChar, 50).Value = sFirstName & ""
            .Parameters.Add("@LastName", SqlDbType.VarChar, 50).Value = sLastName & ""
            .Parameters.Add("@HouseNmbr", SqlDbType.VarChar, 20).Value = sHouseNmbr & ""
            .Parameters.Add("@StreetAddress", SqlDbType.VarChar, 100).Value = sStreetAddress & ""
            .Parameters.Add("@OnlyCurrentFiscalYear", SqlDbType.Bit).Value = bOnlyCurrentFiscalYear
            .Parameters.Add("@OnlyHOH", SqlDbType.Bit).Value = bOnlyHOH
            .Parameters.Add("@AgencyKey", SqlDbType.Int).Value = AgencyKey
            .Parameters.Add("@IsState", SqlDbType.Bit).Value = IsState
        End With
        ' The procedure must return two result sets, persons then applications, because Tables(1)
        ' is indexed next.
        Dim oDS As DataSet = runSPDS(oCmd, Nothing, True)
        oDS.Tables(0).TableName = "Persons"
        oDS.Tables(1).TableName = "Applications"
        ' With createConstraints False, no unique key is forced on Persons.PersonKey and
        ' application rows whose PersonKey has no person row do not raise errors.
        oDS.Relations.Add("Persons_Applications", oDS.Tables(0).Columns("PersonKey"), oDS.Tables(1).Columns("PersonKey"), False)
        ' WriteSchema puts the column types, table names and the relation in the output, so the
        ' receiver can rebuild the linked tables as they were.
        Return Normetra.Utils.Compression.CompressDataSet(oDS, XmlWriteMode.WriteSchema)
    End Function

    ''' <summary>
    ''' The summer fill already paid this program year to the household (HOH or any member SSN in
    ''' the comma list).
    ''' </summary>
    Public Function GetPreviousSummerFill(ByVal AgencyKey As Integer, ByVal sHOHSSN As String, ByVal sMemberSSNs As String, ByVal ProgramYear As Integer) As Decimal
        Dim oCmd As SqlCommand = getRoeCommand()
        With oCmd
            .CommandText = "PreviousSummerFill_sel"
            .Parameters.Add("@AgencyKey", SqlDbType.Int).Value = AgencyKey
            .Parameters.Add("@HOHSSN", SqlDbType.VarChar, 9).Value = sHOHSSN
            ' Member SSNs travel as one comma-separated string in 4000 characters; at ten
            ' characters per nine-digit SSN plus comma, that holds about 400 members.
            .Parameters.Add("@MemberSSNs", SqlDbType.VarChar, 4000).Value = sMemberSSNs
            .Parameters.Add("@ProgramYear", SqlDbType.Int).Value = ProgramYear
            ' Output parameter only; its value is read from the command after runSP has run.
            .Parameters.Add("@Amount", SqlDbType.Money).Direction = ParameterDirection.Output
        End With
        runSP(oCmd, Nothing, True)
        ' A null @Amount, for example when nothing was paid this year, becomes 0, so callers
        ' always get a number they can add to.
        Return CDec(IIf(IsDBNull(oCmd.Parameters("@Amount").Value), 0, oCmd.Parameters("@Amount").Value))
    End Function

    ''' <summary>
    ''' The date of the household's last air conditioner claim on another application
    ''' (Date.MinValue when none).
    ''' </summary>
    Public Function GetPreviousAirConditioner(ByVal AgencyKey As Integer, ByVal ApplicationKey As Integer, ByVal sHOHSSN As String) As Date
        Dim oCmd As SqlCommand = getRoeCommand()
        With oCmd
            .CommandText = "PreviousAirConditioner_sel"
            .Parameters.Add("@AgencyKey", SqlDbType.Int).Value = AgencyKey
            .Parameters.Add("@ApplicationKey", SqlDbType.Int).Value = ApplicationKey
            .Parameters.Add("@HOHSSN", SqlDbType.VarChar, 9).Value = sHOHSSN
            ' The claim date comes back through this output parameter rather than a result set.
            .Parameters.Add("@dteClaim", SqlDbType.DateTime).Direction = ParameterDirection.Output
        End With
        runSP(oCmd, Nothing, True)
        ' Date.MinValue stands for no earlier claim, so callers compare against it instead of
        ' checking for null.
        Return CDate(IIf(IsDBNull(oCmd.Parameters("@dteClaim").Value), Date.MinValue, oCmd.Parameters("@dteClaim").Value))
    End Function

    ''' <summary>
    ''' The summer fill account number used on another application this program year ("" when
    ''' none).
    ''' </summary>
    Public Function GetPreviousClaimAccountNmbr(ByVal AgencyKey As Integer, ByVal ApplicationKey As Integer, ByVal dteApplication As Date, _
                                                ByVal sAccountNmbr As String, ByVal ProgramYear As Integer) As String
        Dim oCmd As SqlCommand = getRoeCommand()
        With oCmd
            .CommandText = "PreviousClaimAccountNmbr_sel"
            .Parameters.Add("@AgencyKey", SqlDbType.Int).Value = AgencyKey
            .Parameters.Add("@ApplicationKey", SqlDbType.Int).Value = ApplicationKey
            .Parameters.Add("@dteApplication", SqlDbType.DateTime).Value = dteApplication
            .Parameters.Add("@AccountNmbr", SqlDbType.VarChar, 50).Value = sAccountNmbr
            .Parameters.Add("@ProgramYear", SqlDbType.Int).Value = ProgramYear
            ' A variable-length output parameter needs an explicit size for ADO.NET to accept it;
            ' 50 matches the input account number.
            .Parameters.Add("@PrevAccountNmbr", SqlDbType.VarChar, 50).Direction = ParameterDirection.Output
        End With
        runSP(oCmd, Nothing, True)
        ' A null previous account number becomes "", so an empty result means no other application
        ' this year used the account.
        Return CStr(IIf(IsDBNull(oCmd.Parameters("@PrevAccountNmbr").Value), "", oCmd.Parameters("@PrevAccountNmbr").Value))
    End Function

    ''' <summary>
    ''' The vendor's sponsored program for the year with ProgramName and RemainingParticipation.
    ''' </summary>
    Public Function ApplicationVendorSponsoredPrograms(ByVal EAPVendorKey As Integer, ByVal ProgramYear As Integer) As DataTable
        Dim oCmd As SqlCommand = getRoeCommand()
        oCmd.CommandText = "VendorSponsoredPrograms_sel"
        oCmd.Parameters.Add("@EAPVendorKey", SqlDbType.Int).Value = EAPVendorKey
        oCmd.Parameters.Add("@ProgramYear", SqlDbType.Int).Value = ProgramYear
        ' Unlike the searches, the table is returned as is rather than compressed, and only the
        ' first result set is kept.
        Return runSPDS(oCmd, Nothing, True).Tables(0)
    End Function
End Class
