Imports System.Data.SqlClient
Imports System.Collections.Generic

' The setup and administration members of the server data classes: the saves of the plain
' DataSets the client's setup screens send and the readers and writers of the administration
' web methods. Each save writes all its rows in one transaction.

Partial Public MustInherit Class Base
    ''' <summary>
    ''' Saves every row of oDT in one transaction: deleted rows through sDelProc (when given), the
    ''' others through sCodProc, each column going in as @ColumnName (only those named in
    ''' sColumns when given, comma-separated). The key column goes in and out: returns the key
    ''' each saved row got back (0 where none), in row order.
    ''' </summary>
    Protected Function SaveRows(ByVal oDT As DataTable, ByVal sCodProc As String, ByVal sKeyColumn As String, Optional ByVal sDelProc As String = "", Optional ByVal sColumns As String = "") As Integer()
        Dim aKeys As New List(Of Integer)
        Dim aColumns As String() = Split(sColumns, ",")
        Dim oTr As SqlTransaction = GetTransaction(IsolationLevel.ReadCommitted)
        Try
            For Each oRow As DataRow In oDT.Rows
                Dim bDeleted As Boolean = (oRow.RowState = DataRowState.Deleted)
                If bDeleted AndAlso sDelProc = "" Then Continue For
                Dim oCmd As SqlCommand = getRoeCommand()
                oCmd.CommandText = IIf(bDeleted, sDelProc, sCodProc)
                For Each oCol As DataColumn In oDT.Columns
                    If sColumns <> "" AndAlso Array.IndexOf(aColumns, oCol.ColumnName) < 0 AndAlso oCol.ColumnName <> sKeyColumn Then Continue For
                    Dim oParam As SqlParameter = oCmd.Parameters.AddWithValue("@" & oCol.ColumnName, oRow(oCol, IIf(bDeleted, DataRowVersion.Original, DataRowVersion.Default)))
                    If oCol.ColumnName = sKeyColumn Then oParam.Direction = ParameterDirection.InputOutput
                Next
                runSP(oCmd, oTr)
                If Not bDeleted Then
                    If sKeyColumn = "" OrElse IsDBNull(oCmd.Parameters("@" & sKeyColumn).Value) Then
                        aKeys.Add(0)
                    Else
                        aKeys.Add(CInt(oCmd.Parameters("@" & sKeyColumn).Value))
                    End If
                End If
            Next
            oTr.Commit()
        Catch
            oTr.Rollback()
            Throw
        Finally
            oTr.Dispose()
            closeConn()
        End Try
        Return aKeys.ToArray
    End Function

    ''' <summary>
    ''' Runs a write procedure with the given parameters (name, value pairs) in its own transaction.
    ''' </summary>
    Protected Sub RunSPWith(ByVal sProcName As String, ByVal ParamArray aNameValues() As Object)
        Dim oCmd As SqlCommand = getRoeCommand()
        oCmd.CommandText = sProcName
        For i As Integer = 0 To aNameValues.Length - 1 Step 2
            oCmd.Parameters.AddWithValue(CStr(aNameValues(i)), IIf(aNameValues(i + 1) Is Nothing, DBNull.Value, aNameValues(i + 1)))
        Next
        runSP(oCmd)
    End Sub

    ''' <summary>
    ''' Runs a read procedure with the given parameters (name, value pairs) into oMyData.
    ''' </summary>
    Protected Function FillWith(ByVal sProcName As String, ByVal sTableName As String, ByVal ParamArray aNameValues() As Object) As DataSet
        Dim oCmd As SqlCommand = getRoeCommand()
        oCmd.CommandText = sProcName
        For i As Integer = 0 To aNameValues.Length - 1 Step 2
            oCmd.Parameters.AddWithValue(CStr(aNameValues(i)), IIf(aNameValues(i + 1) Is Nothing, DBNull.Value, aNameValues(i + 1)))
        Next
        Return FillFromSP(oCmd, sTableName)
    End Function
End Class

Partial Public Class RestrictedSSN
    Public Sub New(ByRef oData As DataTable)
        MyBase.New(oData)
    End Sub

    ''' <summary>
    ''' New SSNs go on the list; the rows the client deleted come off it.
    ''' </summary>
    Public Sub Save()
        SaveRows(oMyData, "RestrictedSSN_cod", "", "RestrictedSSN_del")
    End Sub

    Public Function Remove(ByVal nRestrictedSSNKey As Integer) As Boolean
        RunSPWith("RestrictedSSN_del", "@RestrictedSSNKey", nRestrictedSSNKey)
        Return True
    End Function
End Class

Partial Public Class IneligibleClientsServer
    Public Sub New(ByRef oData As DataTable)
        MyBase.New(oData)
    End Sub

    Public Sub Save()
        SaveRows(oMyData, "IneligibleClients_cod", "IneligiblePersonKey", "IneligibleClients_del")
    End Sub

    Public Sub Delete(ByVal nIneligiblePersonKey As Integer)
        RunSPWith("IneligibleClients_del", "@IneligiblePersonKey", nIneligiblePersonKey)
    End Sub
End Class

Partial Public Class ApplicationExceptionsServer
    Public Sub LoadExisting()
        FillWith("ApplicationExceptions_sel", "ApplicationExceptions")
    End Sub

    Public Sub Add(ByVal nApplicationKey As Integer, ByVal sExceptionCode As String, ByVal nUserKey As Integer, ByVal nAgencyKey As Integer, ByVal sExceptionReason As String)
        RunSPWith("ApplicationExceptions_ins", "@ApplicationKey", nApplicationKey, "@ExceptionCode", sExceptionCode, _
                  "@UserKey", nUserKey, "@AgencyKey", nAgencyKey, "@ExceptionReason", sExceptionReason)
    End Sub
End Class

Namespace SupportingData

Partial Public Class Codes
    Public Sub Save()
        SaveRows(oMyData, "Codes_cod", "CodeKey")
    End Sub
End Class

Partial Public Class Agencies
    Public Sub Save()
        SaveRows(oMyData, "Agency_cod", "AgencyKey")
    End Sub
End Class

Partial Public Class AgencyActions
    Public Sub Save()
        SaveRows(oMyData, "AgencyActions_cod", "ActionKey")
    End Sub
End Class

Partial Public Class AgencyClaimTypes
    ''' <summary>
    ''' Adds the agency claim type of the first row; returns the new claim type code and the new
    ''' agency claim type key.
    ''' </summary>
    Public Function Save() As Integer()
        Dim oRow As DataRow = oMyData.Rows(0)
        Dim oCmd As SqlCommand = getRoeCommand()
        oCmd.CommandText = "AgencyClaimTypes_cod"
        For Each oCol As DataColumn In oMyData.Columns
            Dim oParam As SqlParameter = oCmd.Parameters.AddWithValue("@" & oCol.ColumnName, oRow(oCol))
            If oCol.ColumnName = "ClaimTypeCK" OrElse oCol.ColumnName = "AgencyClaimTypeKey" Then oParam.Direction = ParameterDirection.InputOutput
        Next
        If Not oMyData.Columns.Contains("AgencyKey") Then oCmd.Parameters.AddWithValue("@AgencyKey", If(oUser Is Nothing, 0, oUser.ActAsAgencyKey))
        runSP(oCmd)
        Return New Integer() {CInt(oCmd.Parameters("@ClaimTypeCK").Value), CInt(oCmd.Parameters("@AgencyClaimTypeKey").Value)}
    End Function
End Class

Partial Public Class FundClaimTypes
    ''' <summary>
    ''' Each row: AgencyKey, EAPFPKey and the ClaimTypeCKs (comma-separated) the program pays.
    ''' </summary>
    Public Sub Save()
        SaveRows(oMyData, "FundClaimTypes_cod", "")
    End Sub
End Class

Partial Public Class Vendors
    Public Sub Save()
        SaveRows(oMyData, "EAPVendor_cod", "EAPVendorKey")
    End Sub

    Public Sub LoadMasterVendors()
        FillWith("EAPVendorMaster_sel", "MasterVendors")
    End Sub

    Public Sub LoadVendorSponsoredPrograms(ByVal nEAPVendorKey As Integer, ByVal nProgramYear As Integer)
        FillWith("VendorSponsoredPrograms_sel", "VendorSponsoredPrograms", "@EAPVendorKey", nEAPVendorKey, "@ProgramYear", nProgramYear)
    End Sub
End Class

Partial Public Class Users
    Public Sub Save()
        ' The row also carries the agency's and the program's values; the user's own go in.
        SaveRows(oMyData, "Users_cod", "UserKey", "", "AgencyKey,FirstName,LastName,Login,PWD,Initials,Active,Email,Roles,UserPrograms,ProgramsUserHasRolesFor,DefaultLocationKey,OnlySingleLocation,IsEAPUser")
    End Sub

    Public Sub LoadSystemVersions(ByVal nUserKey As Integer)
        FillWith("UserSystemVersions_sel", "UserSystemVersions", "@UserKey", nUserKey)
    End Sub

    Public Sub UpdateSystemVersions(ByVal nUserKey As Integer, ByVal sWindowsVersion As String, ByVal sFrameworkVersions As String)
        RunSPWith("UserSystemVersions_upd", "@UserKey", nUserKey, "@WindowsVersion", sWindowsVersion, "@FrameworkVersions", sFrameworkVersions)
    End Sub
End Class

Partial Public Class Settings
    ''' <summary>
    ''' The value of a setting ("" when there is none).
    ''' </summary>
    Public Function GetValue(ByVal nSettingKey As Integer, ByVal sAppSetting As String) As String
        FillWith("Settings_sel", "Settings", "@SettingKey", nSettingKey, "@AppSetting", sAppSetting)
        If oMyData.Rows.Count = 0 Then Return ""
        Return oMyData.Rows(0)("SettingValue").ToString
    End Function
End Class

Partial Public Class MessagesServer
    Public Function Send(ByVal nToAgencyKey As Integer, ByVal nFromUserKey As Integer, ByVal dteSent As Date, ByVal dteExpire As Date, ByVal sSubject As String, ByVal sMessageText As String) As Boolean
        RunSPWith("Messages_ins", "@AgencyKey", nToAgencyKey, "@UserKey", nFromUserKey, "@dteSent", dteSent, "@dteExpire", dteExpire, "@Subject", sSubject, "@MessageText", sMessageText)
        Return True
    End Function
End Class

Partial Public Class NotificationsServer
    Public Sub Insert(ByVal nADMS_DrawKey As Integer, ByVal sTransmittalKeyList As String, ByVal sApplicationKeyList As String, ByVal nMessageTypeCK As Integer, ByVal nAgencyKey As Integer, ByVal nProgramYear As Integer)
        RunSPWith("Notifications_ins", "@ADMS_DrawKey", nADMS_DrawKey, "@TransmittalKeyList", sTransmittalKeyList, "@ApplicationKeyList", sApplicationKeyList, _
                  "@MessageTypeCK", nMessageTypeCK, "@AgencyKey", nAgencyKey, "@ProgramYear", nProgramYear)
    End Sub
End Class

Partial Public Class MonitorServer
    ''' <summary>
    ''' County, Site, Status and IntakeWorkers of an agency, in that order, for the audit pull.
    ''' </summary>
    Public Function GetCountyLocationStatus(ByVal AgencyKey As Integer) As Byte()
        Dim oCmd As SqlCommand = getRoeCommand()
        oCmd.CommandText = "CountyLocationStatus_sel"
        oCmd.Parameters.AddWithValue("@AgencyKey", AgencyKey)
        Return RunSPCompressedDS(oCmd)
    End Function
End Class

End Namespace

Namespace SupportingData.ADMS
Partial Public Class UserServer
    Public Sub SetAuthToken(ByVal nUserKey As Integer, ByVal oUserAuthToken As Guid)
        RunSPWith("UsersADMSToken_upd", "@UserKey", nUserKey, "@ADMS_UserToken", oUserAuthToken)
    End Sub
End Class
End Namespace

Namespace SupportingData.fiscal

Partial Public Class AFPFiscalCountyBudgets
    Public Sub Save()
        SaveRows(oMyData, "EAPAFPFiscalCountyBudget_cod", "EAPAFPFCBKey")
    End Sub
End Class

Partial Public Class FundPrograms
    ''' <summary>
    ''' Every fund program (FundDescription is its name).
    ''' </summary>
    Public Sub LoadEAPFundPrograms()
        FillWith("EAPFundProgramsList_sel", "EAPFundPrograms")
    End Sub

    Public Sub LoadCurrentBudgetAmounts(ByVal nAgencyKey As Integer)
        FillWith("CurrentBudgetAmounts_sel", "CurrentBudgetAmounts", "@AgencyKey", nAgencyKey)
    End Sub

    Public Sub LoadObligatedFunds(ByVal nAgencyKey As Integer, ByVal nProgramYear As Integer)
        FillWith("ObligatedFundsByFundingProgram_sel", "ObligatedFunds", "@AgencyKey", nAgencyKey, "@ProgramYear", nProgramYear)
    End Sub

    ''' <summary>
    ''' The fund programs of a program year with their DMS line items.
    ''' </summary>
    Public Function GetDMSSettingsLineItemData(ByVal nProgramYear As Integer) As DataSet
        Dim oDS As DataSet = FillWith("DMSSettingsLineItemData_sel", "LineItemMapping", "@ProgramYear", nProgramYear)
        oDS.DataSetName = "LineItemMappingData2"
        Return oDS
    End Function
End Class

Partial Public Class AgencyFundPrograms
    ''' <summary>
    ''' The program years of a fund program with their ADMS program and line item keys.
    ''' </summary>
    Public Sub LoadEAPAgencyFundPrograms(ByVal nEAPFPKey As Integer)
        FillWith("EAPAgencyFundProgramYears_sel", "EAPAgencyFundPrograms", "@EAPFPKey", nEAPFPKey)
    End Sub

    ''' <summary>
    ''' Links the fund program's agency programs of the program year to a DMS line item.
    ''' </summary>
    Public Sub UpdateProgramLineItem(ByVal sProgramYear As String, ByVal nEAPFPKey As Integer, ByVal nProgramLineItemKey As Integer)
        RunSPWith("EAPAgencyFundPrograms_upd", "@ProgramYear", sProgramYear, "@EAPFPKey", nEAPFPKey, "@ProgramLineItemKey", nProgramLineItemKey)
    End Sub
End Class

End Namespace

Namespace SupportingData.DocumentManagement

Partial Public Class DocumentTypes
    Public Sub LoadExisting()
        FillWith("DocumentTypes_sel", "DocumentTypes")
    End Sub

    Public Function Copy(ByVal nDocumentTypeKey As Integer, ByVal sDocumentTypeName As String) As Integer
        Dim oCmd As SqlCommand = getRoeCommand()
        oCmd.CommandText = "DocumentTypes_copy"
        oCmd.Parameters.AddWithValue("@DocumentTypeKey", nDocumentTypeKey)
        oCmd.Parameters.AddWithValue("@DocumentTypeName", sDocumentTypeName)
        oCmd.Parameters.Add("@NewDocumentTypeKey", SqlDbType.Int).Direction = ParameterDirection.Output
        runSP(oCmd)
        If IsDBNull(oCmd.Parameters("@NewDocumentTypeKey").Value) Then Return 0
        Return CInt(oCmd.Parameters("@NewDocumentTypeKey").Value)
    End Function

    Public Sub LoadEntityTypes()
        FillWith("EntityTypes_sel", "EntityTypes")
    End Sub

    Public Sub LoadSupportedEntityTypes(ByVal nDocumentTypeKey As Integer)
        FillWith("SupportedEntityTypes_sel", "SupportedEntityTypes", "@DocumentTypeKey", nDocumentTypeKey)
    End Sub
End Class

Partial Public Class DocumentTypeEntityTypes
    Public Sub LoadExisting(ByVal nDocumentTypeKey As Integer)
        FillWith("DocumentTypeEntityTypes_sel", "DocumentTypeEntityTypes", "@DocumentTypeKey", nDocumentTypeKey)
    End Sub
End Class

Partial Public Class DocumentEntities
    Public Sub LoadExisting()
        FillWith("DocumentEntities_sel", "DocumentEntities")
    End Sub
End Class

Partial Public Class DocumentManagement
    Public Sub LoadDocumentList(ByVal nEntityKey As Integer)
        FillWith("Documents_sel", "Documents", "@EntityKey", nEntityKey)
    End Sub
End Class

End Namespace
