Imports Normetra.Data
Imports System.Data.SqlClient
Imports System
Imports System.Text.RegularExpressions
Imports System.Text
Imports DrateRex.BL.Security
Imports System.Threading
Imports System.Web


''' <summary>
''' Base for the server data classes. It holds one DataTable in oMyData and the caller's identity in
''' oUser. The parameterless constructor leaves oMyData Nothing, so members that read it need a
''' table-taking constructor or a subclass that sets it.
''' </summary>
Public MustInherit Class Base
    Inherits Normetra.Data.DAC
    Protected oMyData As DataTable
    Protected oUser As RIAAIdentity

    ''' <summary>
    ''' Returns True when every comma-separated name is a column of oMyData. Missing names come back
    ''' in sBadFields, joined by commas. Names are not trimmed, so "A, B" looks for " B". Column
    ''' lookup ignores case. Example: "A,B,C" with only A present gives False and "B,C".
    ''' </summary>
    Protected Function VerifyStructure(ByVal sFieldNames As String, _
    Optional ByRef sBadFields As String = "") _
    As Boolean
        'Verify Structure accepts a comma separated list of field names and
        'verifies that each of those fields exist within the structure of oMyData
        Dim sFields() As String = Split(sFieldNames, ",")
        Dim sField As String
        Dim ShowStoppingError As Boolean = False
        Dim sb As StringBuilder = New StringBuilder

        For Each sField In sFields
            If (Not oMyData.Columns.Contains(sField)) Then
                ' The comma goes only between names, never before the first.
                If sb.Length <> 0 Then sb.Append(",")
                sb.Append(sField)
            End If
        Next

        sBadFields = sb.ToString
        sb = Nothing

        Return (sBadFields.Length = 0)

    End Function


    Public ReadOnly Property ObjectData() As DataTable
        Get
            ' Copy returns a detached table with schema and rows, so a caller's edits never reach
            ' oMyData.
            Return oMyData.Copy
        End Get
    End Property

    Public ReadOnly Property CompressedObjectData() As Byte()
        Get
            ' Compresses the live table on every read; nothing is cached.
            Return Normetra.Utils.Compression.CompressDataTable(oMyData)
        End Get
    End Property

    Public Sub New(ByRef oData As DataTable)
        ' Me.New() runs first, so the connection settings and user are set before the table is
        ' taken. The table is held by reference, not copied.
        Me.New()
        oMyData = oData
    End Sub

    Public Sub New(ByRef oData As DataSet, Optional ByVal sTableName As String = "")
        Me.New()
        ' An empty or omitted name selects the first table.
        If Len(sTableName) Then
            oMyData = oData.Tables(sTableName)
        Else
            oMyData = oData.Tables(0)
        End If
    End Sub

    Public Sub New()
        MyBase.New()

        ' These are configuration key names, not the settings themselves.
        ConfigSettingDBName = "RIAADBName"
        ConfigSettingPwd = "RIAAPwd"
        ConfigSettingServerName = "ObreBexName"
        ConfigSettingUserName = "RIAAUserName"
        ApplicationName = "RIAA"

        ' When the thread principal is not an RIAAIdentity, the cast throws. The empty Catch then
        ' keeps ApplicationName as "RIAA" and oUser as Nothing. With user key 42 the name becomes
        ' "RIAA~42".
        Try
            oUser = CType(Thread.CurrentPrincipal.Identity, RIAAIdentity)
            ApplicationName &= "~" & oUser.UserKey.ToString
        Catch

        End Try
    End Sub

    Public Sub SetCheckSum(ByVal CheckSum As Integer)

        ' ExtendedProperties.Add throws on an existing key, so an existing checksum is overwritten
        ' instead.
        If oMyData.ExtendedProperties.ContainsKey("CheckSum") Then
            oMyData.ExtendedProperties.Item("CheckSum") = CheckSum
        Else
            oMyData.ExtendedProperties.Add("CheckSum", CheckSum)
        End If

    End Sub

    ''' <summary>
    ''' Runs the stored procedure and returns every result set it gives, compressed with its
    ''' schema.
    ''' </summary>
    Protected Function RunSPCompressedDS(ByRef oCmd As SqlCommand, Optional ByRef oTrans As SqlTransaction = Nothing) As Byte()
        Return Normetra.Utils.Compression.CompressDataSet(runSPDS(oCmd, oTrans), XmlWriteMode.WriteSchema)
    End Function

    ''' <summary>
    ''' Runs a read procedure and keeps its first result set in oMyData under sTableName.
    ''' </summary>
    Protected Function FillFromSP(ByRef oCmd As SqlCommand, ByVal sTableName As String, Optional ByRef oTrans As SqlTransaction = Nothing) As DataSet
        Dim oDS As DataSet = runSPDS(oCmd, oTrans, oTrans Is Nothing)
        oMyData = oDS.Tables(0)
        oMyData.TableName = sTableName
        Return oDS
    End Function

    ''' <summary>
    ''' Runs a save or delete procedure for one row, each column going in as @ColumnName. The
    ''' key column is sent InputOutput and takes back the key the procedure returns (a new row's
    ''' key). Deleted rows are read from their original version.
    ''' </summary>
    Protected Function RunSPForRow(ByVal sProcName As String, ByVal oRow As DataRow, ByVal sKeyColumn As String, Optional ByRef oTrans As SqlTransaction = Nothing) As Integer
        Dim oCmd As SqlCommand = getRoeCommand()
        Dim oVersion As DataRowVersion = IIf(oRow.RowState = DataRowState.Deleted, DataRowVersion.Original, DataRowVersion.Default)
        oCmd.CommandText = sProcName
        For Each oCol As DataColumn In oRow.Table.Columns
            Dim oParam As SqlParameter = oCmd.Parameters.AddWithValue("@" & oCol.ColumnName, oRow(oCol, oVersion))
            If oCol.ColumnName = sKeyColumn Then oParam.Direction = ParameterDirection.InputOutput
        Next
        runSP(oCmd, oTrans)
        If sKeyColumn = "" OrElse IsDBNull(oCmd.Parameters("@" & sKeyColumn).Value) Then Return 0
        Return CInt(oCmd.Parameters("@" & sKeyColumn).Value)
    End Function

    ''' <summary>
    ''' Removes through sDelProc each stored row (oStored) whose key oPosted no longer holds: the
    ''' client posts the rows it keeps (not as a DiffGram), so a row it deleted is a missing one.
    ''' </summary>
    Protected Sub DeleteRowsNotPosted(ByVal oStored As DataTable, ByVal oPosted As DataTable, ByVal sKeyColumn As String, ByVal sDelProc As String, ByRef oTrans As SqlTransaction)
        If oPosted Is Nothing Then Exit Sub
        For Each oRow As DataRow In oStored.Rows
            If oPosted.Select(sKeyColumn & " = " & CInt(oRow(sKeyColumn))).Length = 0 Then RunSPForRow(sDelProc, oRow, "", oTrans)
        Next
    End Sub

End Class

Namespace SupportingData

Public Class Codes
    Inherits Base

    Public Sub New()
        MyBase.New()
    End Sub
    Public Sub New(ByRef oData As DataTable)
        MyBase.New(oData)
    End Sub

    Public Sub LoadExisting()
        Dim oCmd As SqlCommand = getRoeCommand()
        oCmd.CommandText = "Codes_sel"
        FillFromSP(oCmd, "Codes")
    End Sub
    ''' <summary>
    ''' The first matching row wins, and 0 means no row matched.
    ''' </summary>
    Public Function KeyByInternalID(ByVal nInternalID As Integer) As Integer
        Dim oView As New DataView(oMyData)
        KeyByInternalID = 0
        oView.RowFilter = "InternalID = " & nInternalID.ToString
        If oView.Count > 0 Then
            KeyByInternalID = CInt(oView.Item(0).Row("CodeKey"))
        End If
    End Function

    ''' <summary>
    ''' Values are category numbers and are neither contiguous nor in order, so never loop over or
    ''' compute them.
    ''' </summary>
    Enum CodeCategories
        UseConstructor = 0
            ClaimTypes = 1
            Denial = 2
            Family = 4
            Fuel = 5
            HowCalc = 6
            Income = 7
            RaceCodes = 8
            Refer = 9
            ClaimStatus = 10
            PhoneTypes = 14
            Relationship = 18
            Programs = 20
            PSI = 21
            EAPApplicationStatus = 29
            EAPVendorTypes = 30
            EAPMatrixCategories = 31
            EAPVendorEDIRecordTypes = 32
            EAPDwellingTypes = 16
            EAPOwnerShip = 17
            InsuranceTypes = 37
            SummerFillApplicationStatus = 35
            SummerCoolApplicationStatus = 36
            LocalFundApplicationStatus = 41
            CentralAppOwnership = 34
            CentralAppDwelling = 33
            CentralEdTypes = 38
            CentralResidencyType = 39
            CentralEmploymentType = 40
            ReferralOptions = 42
            RaceCodes2 = 43 ' Type 43, category 0 is new races
            Ethnicity = 44
    End Enum

    ''' <summary>
    ''' Some members share a value. EAPAppStatusApproved and CentralAppStatusApproved are both 160,
    ''' both NotApplyingFor members are 199, and both Electric heating-fuel members are 17.
    ''' Comparisons cannot tell them apart, and name lookups return only one of them.
    ''' </summary>
    Enum CommonInternalIDs
        RelationshipSelf = 98

        RaceWhite = 7

        ClaimTypeElectric = 45
        ClaimTypeHeatingFuel = 46
        ClaimTypeFans = 47
        ClaimTypeAirCon = 48
        ClaimTypeSummerFill = 49
        ClaimTypeCoolElectric = 56

        ClaimDisconnect = 32
        ClaimDisconnectNotice = 401

        HeatingFuelElectric = 17

        ClaimStatusActive = 31

        EAPAppStatusApproved = 160
        EAPAppStatusDenied = 161
        EAPAppStatusIncomplete = 162
        EAPAppStatusNotApplyingFor = 199

        EAPStatusIncomplete = 163
        EAPStatusOnHold = 366

        CentralAppStatusNotApplyingFor = 199

        '  Central apps application statuses match common with CentralAppStatusApprove
        '  statuses match common with EAPAppStatusApproved
        CentralAppStatusApproved = 160

        ' SummerFill
        SummerFillAppStatusApproved = 191
        SummerFillAppStatusNotApplyingFor = 200
        SummerFillAppStatusIncomplete = 194
        SummerFillAppStatusDenied = 196

        SummerCoolAppStatusApproved = 195
        SummerCoolAppStatusNotApplyingFor = 201
        SummerCoolAppStatusIncomplete = 198
        SummerCoolAppStatusDenied = 192

        OwnershipOwn = 80
        OwnershipRent = 81
        OwnershipShelter = 82

        DwellingTypeMobileHome = 76
        DwellingTypeSiteBuiltSingle = 77
        DwellingTypeSiteBuiltMultiUnit = 78
        DwellingTypeCamperRV = 400

        HeatFuelTypeKerosene = 12
        HeatFuelTypeLPGas = 13
        HeatFuelTypeOil = 14
        HeatFuelTypeWood = 15
        HeatFuelTypeCoal = 16
        HeatFuelTypeElectric = 17
        HeatFuelTypeNaturalGas = 2

        HeatFuelTypeCornPellets = 10200

        IncomeOther = 30
        IncomeSSI = 24
        IncomeEmploymentEarnings = 20
        IncomeSelfEmployment = 29

        ReferWAP = 57
        ReferReach = 58
        ReferOther = 59

        LocalFundingApproved = 231
        LocalFundingNotApplyingFor = 233

        FamilyTypeSingleFemale = 35
        FamilyTypeSingleMale = 36
        FamilyTypeTwoParent = 37
        FamilyTypeTwoAdults = 38
        FamilyTypeSinglePerson = 39
        FamilyTypeOther = 40

        Race2White = 291 ' this is a type 43, category 4

        EthinicityNotHispanic = 295
    End Enum

End Class

Public Class ZipCodes
    Inherits Base
    Public Sub New()
        MyBase.New()
    End Sub

    Public Sub LoadExisting()
        Dim oCmd As SqlCommand = getRoeCommand()
        oCmd.CommandText = "ZipCodes_sel"
        FillFromSP(oCmd, "ZipCodes")
    End Sub
End Class

Public Class TaxRates
    Inherits Base
    Public Sub New()
        MyBase.New()
    End Sub

    Public Sub LoadExisting()
        Dim oCmd As SqlCommand = getRoeCommand()
        oCmd.CommandText = "TaxRates_sel"
        FillFromSP(oCmd, "TaxRates")
    End Sub

End Class

''' <summary>
''' This class hidden under the supporting data namespace is only intended to give access to program years via the JaldaDex 
''' dataset
''' </summary>
''' <remarks></remarks>
Public Class ProgramYears
    Inherits Base
    Private Const _EAPPROGAMCK As Integer = 158

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Every program year with its StartDate and EndDate.
    ''' </summary>
    Public Sub LoadExisting()
        Dim oCmd As SqlCommand = getRoeCommand()
        oCmd.CommandText = "ProgramYears_sel"
        FillFromSP(oCmd, "ProgramYears")
    End Sub
   
End Class

''' <summary>
''' This class hidden under the supporting data namespace is only intended to give access to Calculation methods via the JaldaDex dataset
''' </summary>
''' <remarks></remarks>
Public Class CalculationMethods
    Inherits Base

    Public Sub New()
        MyBase.New()
    End Sub

    Public Sub LoadExisting()
        Dim oCmd As SqlCommand = getRoeCommand()
        oCmd.CommandText = "CalculationMethods_sel"
        FillFromSP(oCmd, "CalculationMethods")
    End Sub

End Class

''' <summary>
''' This class hidden under the supporting data namespace is only intended to give access to counties via the JaldaDex dataset
''' </summary>
''' <remarks></remarks>
Public Class Counties
    Inherits Base

    Public Sub New()
        MyBase.New()
    End Sub

    Public Sub LoadExisting(ByVal sCountyState As String)
        Dim oCmd As SqlCommand = getRoeCommand()
        oCmd.CommandText = "Counties_sel"
        oCmd.Parameters.Add("@CountyState", SqlDbType.VarChar, 2).Value = sCountyState
        FillFromSP(oCmd, "Counties")
    End Sub

End Class

End Namespace
