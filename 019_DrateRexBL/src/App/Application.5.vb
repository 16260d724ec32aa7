Imports DrateRex.BL.WelleFen
Imports DrateRex.BL.CymeNia
Imports System.IO

Namespace App

Partial Public Class Application
    Inherits Base

#Region "Collection / Object Members"

#End Region

    ''' <summary>
    ''' Any change in the member counts triggers a recount of this application's counts.
    ''' </summary>
    Private Sub _oMembers_CountsNeedUpdated() Handles _oMembers.CountsNeedUpdated
        CalculateCounts()
    End Sub
    ''' <summary>
    ''' Validation errors from members are raised again as this object's event. The original sender
    ''' is passed through unchanged.
    ''' </summary>
    Private Sub _oMembers_InvalidPropertyValue(ByVal sPropertyName As String, ByVal sMessage As String, ByRef Sender As Object) Handles _oMembers.InvalidPropertyValue
        RaiseEvent InvalidPropertyValue(sPropertyName, sMessage, Sender)
    End Sub

#Region "Properties"

    Private Sub HandleUserMessage(ByRef sender As Object, ByRef oMsg As Object) Handles oUser.MsgReceived
    End Sub

#Region "Q.3 Other Questions."

#Region "Q.3.1 Transportion."

    <AppType(AppTypes.CentralApp), ChangesData(True)> _
Public Property CoPaymentsPaid() As Boolean
        Get
            ' A null column is replaced by False in the row itself. This happens on read and does
            ' not call MarkDirty. Every Boolean getter below follows the same pattern.
            If _oMyRow("CoPaymentsPaid") Is DBNull.Value Then _oMyRow("CoPaymentsPaid") = False
            Return CType(_oMyRow("CoPaymentsPaid"), Boolean)
        End Get
        Set(ByVal Value As Boolean)
            _oMyRow("CoPaymentsPaid") = Value
            MarkDirty()
        End Set
    End Property

    <AppType(AppTypes.CentralApp), ChangesData(True)> _
Public Property CanObtainPrescriptions() As Boolean
        Get
            If _oMyRow("CanObtainPrescriptions") Is DBNull.Value Then _oMyRow("CanObtainPrescriptions") = False
            Return CType(_oMyRow("CanObtainPrescriptions"), Boolean)
        End Get
        Set(ByVal Value As Boolean)
            _oMyRow("CanObtainPrescriptions") = Value
            MarkDirty()
        End Set
    End Property

    <AppType(AppTypes.CentralApp), ChangesData(True)> _
    Public Property PublicTransportationAvailable() As Boolean
        Get
            If _oMyRow("PublicTransportationAvailable") Is DBNull.Value Then _oMyRow("PublicTransportationAvailable") = False
            Return CType(_oMyRow("PublicTransportationAvailable"), Boolean)
        End Get
        Set(ByVal Value As Boolean)
            _oMyRow("PublicTransportationAvailable") = Value
            MarkDirty()
        End Set
    End Property

    <AppType(AppTypes.CentralApp), ChangesData(True)> _
Public Property HaveDriversLicence() As Boolean
        Get
            ' The property is spelled "Licence" but the column is spelled "License". The column
            ' name must match the data set.
            If _oMyRow("HaveDriversLicense") Is DBNull.Value Then _oMyRow("HaveDriversLicense") = False
            Return CType(_oMyRow("HaveDriversLicense"), Boolean)
        End Get
        Set(ByVal Value As Boolean)
            _oMyRow("HaveDriversLicense") = Value
            MarkDirty()
        End Set
    End Property

    <AppType(AppTypes.CentralApp), ChangesData(True)> _
Public Property DriversLicenseCurrent() As Boolean
        Get
            If _oMyRow("DriversLicenseCurrent") Is DBNull.Value Then _oMyRow("DriversLicenseCurrent") = False
            Return CType(_oMyRow("DriversLicenseCurrent"), Boolean)
        End Get
        Set(ByVal Value As Boolean)
            _oMyRow("DriversLicenseCurrent") = Value
            MarkDirty()
        End Set
    End Property

    <AppType(AppTypes.CentralApp), ChangesData(True)> _
 Public Property DoesDrive() As Boolean
        Get
            If _oMyRow("DoesDrive") Is DBNull.Value Then _oMyRow("DoesDrive") = False
            Return CType(_oMyRow("DoesDrive"), Boolean)
        End Get
        Set(ByVal Value As Boolean)
            _oMyRow("DoesDrive") = Value
            MarkDirty()
        End Set
    End Property

    <AppType(AppTypes.CentralApp), ChangesData(True)> _
    Public Property OwnVehicle() As Boolean
        Get
            If _oMyRow("OwnVehicle") Is DBNull.Value Then _oMyRow("OwnVehicle") = False
            Return CType(_oMyRow("OwnVehicle"), Boolean)
        End Get
        Set(ByVal Value As Boolean)
            _oMyRow("OwnVehicle") = Value
            MarkDirty()
        End Set
    End Property

    <AppType(AppTypes.CentralApp), ChangesData(True)> _
Public Property VehiclesReliable() As Boolean
        Get
            If _oMyRow("VehiclesReliable") Is DBNull.Value Then _oMyRow("VehiclesReliable") = False
            Return CType(_oMyRow("VehiclesReliable"), Boolean)
        End Get
        Set(ByVal Value As Boolean)
            _oMyRow("VehiclesReliable") = Value
            MarkDirty()
        End Set
    End Property

    <AppType(AppTypes.CentralApp), ChangesData(True)> _
    Public Property HaveVehicleInsurance() As Boolean
        Get
            If _oMyRow("HaveVehicleInsurance") Is DBNull.Value Then _oMyRow("HaveVehicleInsurance") = False
            Return CType(_oMyRow("HaveVehicleInsurance"), Boolean)
        End Get
        Set(ByVal Value As Boolean)
            _oMyRow("HaveVehicleInsurance") = Value
            MarkDirty()
        End Set
    End Property

    <AppType(AppTypes.CentralApp), ChangesData(True)> _
Public Property VehiclesCurrentlyRegistered() As Boolean
        Get
            If _oMyRow("VehiclesCurrentlyRegistered") Is DBNull.Value Then _oMyRow("VehiclesCurrentlyRegistered") = False
            Return CType(_oMyRow("VehiclesCurrentlyRegistered"), Boolean)
        End Get
        Set(ByVal Value As Boolean)
            _oMyRow("VehiclesCurrentlyRegistered") = Value
            MarkDirty()
        End Set
    End Property

    <AppType(AppTypes.CentralApp), ChangesData(True)> _
    Public Property VehicleRegisteredByHOH() As Boolean
        Get
            If _oMyRow("VehicleRegisteredByHOH") Is DBNull.Value Then _oMyRow("VehicleRegisteredByHOH") = False
            Return CType(_oMyRow("VehicleRegisteredByHOH"), Boolean)
        End Get
        Set(ByVal Value As Boolean)
            _oMyRow("VehicleRegisteredByHOH") = Value
            MarkDirty()
        End Set
    End Property

    <AppType(AppTypes.CentralApp), ChangesData(True)> _
    Public Property MostTransportationNeedsMet() As Boolean
        Get
            If _oMyRow("MostTransportationNeedsMet") Is DBNull.Value Then _oMyRow("MostTransportationNeedsMet") = False
            Return CType(_oMyRow("MostTransportationNeedsMet"), Boolean)
        End Get
        Set(ByVal Value As Boolean)
            _oMyRow("MostTransportationNeedsMet") = Value
            MarkDirty()
        End Set
    End Property

    <AppType(AppTypes.CentralApp), ChangesData(True)> _
    Public Property TransportationNeedsDescription() As String
        Get
            ' Concatenating "" turns a null column into an empty string.
            Return _oMyRow("TransportationNeedsDescription") + ""
        End Get
        Set(ByVal Value As String)
            _oMyRow("TransportationNeedsDescription") = Value
            MarkDirty()
        End Set
    End Property

    <AppType(AppTypes.CentralApp), ChangesData(True)> _
Public Property CanAccessServices() As Boolean
        Get
            If _oMyRow("CanAccessServices") Is DBNull.Value Then _oMyRow("CanAccessServices") = False
            Return CType(_oMyRow("CanAccessServices"), Boolean)
        End Get
        Set(ByVal Value As Boolean)
            _oMyRow("CanAccessServices") = Value
            MarkDirty()
        End Set
    End Property

    <AppType(AppTypes.CentralApp), ChangesData(True)> _
Public Property RelyOnOthersToAccessServices() As Boolean
        Get
            If _oMyRow("RelyOnOthersToAccessServices") Is DBNull.Value Then _oMyRow("RelyOnOthersToAccessServices") = False
            Return CType(_oMyRow("RelyOnOthersToAccessServices"), Boolean)
        End Get
        Set(ByVal Value As Boolean)
            _oMyRow("RelyOnOthersToAccessServices") = Value
            MarkDirty()
        End Set
    End Property

#End Region

    <AppType(AppTypes.CentralApp), ChangesData(False)> _
Public ReadOnly Property InvolvedInSocialGroups() As Boolean
        Get
            ' This is derived from the SocialGroups text. An empty or null value gives False, and
            ' any text at all gives True.
            Return SocialGroups.Length <> 0
        End Get
    End Property

    <AppType(AppTypes.CentralApp), ChangesData(True)> _
Public Property SocialGroups() As String
        Get
            Return _oMyRow("SocialGroups") + ""
        End Get
        Set(ByVal Value As String)
            _oMyRow("SocialGroups") = Value
            MarkDirty()
        End Set
    End Property

    <AppType(AppTypes.CentralApp), ChangesData(True)> _
Public Property BeenInvolvedInSubstanceAbuse() As Boolean
        Get
            If _oMyRow("BeenInvolvedInSubstanceAbuse") Is DBNull.Value Then _oMyRow("BeenInvolvedInSubstanceAbuse") = False
            Return CType(_oMyRow("BeenInvolvedInSubstanceAbuse"), Boolean)
        End Get
        Set(ByVal Value As Boolean)
            _oMyRow("BeenInvolvedInSubstanceAbuse") = Value
            MarkDirty()
        End Set
    End Property

        <AppType(AppTypes.CentralApp), ChangesData(True)> _
Public Property HadRecourseFromSubstanceAbuse() As Boolean
            Get
                If _oMyRow("HadRecourseFromSubstanceAbuse") Is DBNull.Value Then _oMyRow("HadRecourseFromSubstanceAbuse") = False
                Return CType(_oMyRow("HadRecourseFromSubstanceAbuse"), Boolean)
            End Get
            Set(ByVal Value As Boolean)
                _oMyRow("HadRecourseFromSubstanceAbuse") = Value
                MarkDirty()
            End Set
        End Property

    <AppType(AppTypes.CentralApp), ChangesData(True)> _
Public Property AnyoneUseIllegalDrugs() As Boolean
        Get
            If _oMyRow("AnyoneUseIllegalDrugs") Is DBNull.Value Then _oMyRow("AnyoneUseIllegalDrugs") = False
            Return CType(_oMyRow("AnyoneUseIllegalDrugs"), Boolean)
        End Get
        Set(ByVal Value As Boolean)
            _oMyRow("AnyoneUseIllegalDrugs") = Value
            MarkDirty()
        End Set
    End Property

    <AppType(AppTypes.CentralApp), ChangesData(True)> _
Public Property BeenExposedToDomesticViolence() As Boolean
        Get
            If _oMyRow("BeenExposedToDomesticViolence") Is DBNull.Value Then _oMyRow("BeenExposedToDomesticViolence") = False
            Return CType(_oMyRow("BeenExposedToDomesticViolence"), Boolean)
        End Get
        Set(ByVal Value As Boolean)
            _oMyRow("BeenExposedToDomesticViolence") = Value
            MarkDirty()
        End Set
    End Property

    <AppType(AppTypes.CentralApp), ChangesData(True)> _
Public Property FamilyBeenExposedToDomesticViolence() As Boolean
        Get
            If _oMyRow("FamilyBeenExposedToDomesticViolence") Is DBNull.Value Then _oMyRow("FamilyBeenExposedToDomesticViolence") = False
            Return CType(_oMyRow("FamilyBeenExposedToDomesticViolence"), Boolean)
        End Get
        Set(ByVal Value As Boolean)
            _oMyRow("FamilyBeenExposedToDomesticViolence") = Value
            MarkDirty()
        End Set
    End Property

    <AppType(AppTypes.CentralApp), ChangesData(True)> _
Public Property HaveSoughtCounselingForAbuse() As Boolean
        Get
            If _oMyRow("HaveSoughtCounselingForAbuse") Is DBNull.Value Then _oMyRow("HaveSoughtCounselingForAbuse") = False
            Return CType(_oMyRow("HaveSoughtCounselingForAbuse"), Boolean)
        End Get
        Set(ByVal Value As Boolean)
            _oMyRow("HaveSoughtCounselingForAbuse") = Value
            MarkDirty()
        End Set
    End Property

    <AppType(AppTypes.CentralApp), ChangesData(True)> _
Public Property SignDate() As Date
        Get
            ' The first read of a null date stores today's date. Later reads keep that date even
            ' after the day changes.
            If _oMyRow("dteSigned") Is DBNull.Value Then _oMyRow("dteSigned") = Date.Today
            Return CType(_oMyRow("dteSigned"), Date)
        End Get
        Set(ByVal Value As Date)
            _oMyRow("dteSigned") = Value
            MarkDirty()
        End Set
    End Property

    <AppType(AppTypes.CentralApp), ChangesData(True)> _
Public Property FoodPantry() As Boolean
        Get
            If _oMyRow("FoodPantry") Is DBNull.Value Then _oMyRow("FoodPantry") = False
            Return CType(_oMyRow("FoodPantry"), Boolean)
        End Get
        Set(ByVal Value As Boolean)
            _oMyRow("FoodPantry") = Value
            MarkDirty()
        End Set
    End Property

    <AppType(AppTypes.CentralApp), ChangesData(True)> _
Public Property IDA() As Boolean
        Get
            If _oMyRow("IDA") Is DBNull.Value Then _oMyRow("IDA") = False
            Return CType(_oMyRow("IDA"), Boolean)
        End Get
        Set(ByVal Value As Boolean)
            _oMyRow("IDA") = Value
            MarkDirty()
        End Set
    End Property

    <AppType(AppTypes.CentralApp), ChangesData(True)> _
Public Property FSS() As Boolean
        Get
            If _oMyRow("FSS") Is DBNull.Value Then _oMyRow("FSS") = False
            Return CType(_oMyRow("FSS"), Boolean)
        End Get
        Set(ByVal Value As Boolean)
            _oMyRow("FSS") = Value
            MarkDirty()
        End Set
    End Property

    <AppType(AppTypes.CentralApp), ChangesData(True)> _
    Public Property CentralAppStatus() As Integer
        Get
            If _oMyRow("CentralAppStatus") Is DBNull.Value Then _oMyRow("CentralAppStatus") = 0
            Return CType(_oMyRow("CentralAppStatus"), Integer)
        End Get
        Set(ByVal Value As Integer)
            _oMyRow("CentralAppStatus") = Value
            ' HasCentralApp is only ever set to True here. Assigning the not-applying value
            ' afterwards leaves it True. The event is raised after MarkDirty, so handlers see the
            ' object as already changed.
            If Value <> _nCentralNotApplyingFor Then
                _oMyRow("HasCentralApp") = True
            End If
            MarkDirty()
            RaiseEvent CentralAppStatusChanged()
        End Set
    End Property

    <AppType(AppTypes.CentralApp), ChangesData(True)> _
Public ReadOnly Property TANF() As Boolean
        Get
            ' If no member has income "C" selected, the result is False, and an empty member list
            ' also gives False. The result is recomputed on every read and is never stored in the
            ' row.
            For Each oMember As Member In Members
                For Each oIncome As IncomeType In oMember.IncomeTypes
                    If oIncome.IncomeName = "C" And oIncome.IsSelected = True Then
                        Return True
                    End If
                Next
            Next
            Return False
        End Get
    End Property


#Region "Q.3.4 Water Assistance."

    <AppType(AppTypes.CentralApp), ChangesData(True)> _
Public Property WaterProgramKey() As Integer
        Get
            ' A null key is stored as -1 on first read.
            If _oMyRow("WaterProgramKey") Is DBNull.Value Then _oMyRow("WaterProgramKey") = -1
            Return _oMyRow("WaterProgramKey")
        End Get
        Set(ByVal Value As Integer)
            _oMyRow("WaterProgramKey") = Value
            MarkDirty()
        End Set
    End Property

    <AppType(AppTypes.CentralApp), ChangesData(True)> _
Public Property WaterAccountNmbr() As String
        Get
            ' The column has no "Water" prefix. The property name and the column name differ.
            If _oMyRow("AccountNmbr") Is DBNull.Value Then _oMyRow("AccountNmbr") = ""
            Return CType(_oMyRow("AccountNmbr"), String)
        End Get
        Set(ByVal Value As String)
            _oMyRow("AccountNmbr") = Value
            MarkDirty()
        End Set
    End Property

    <AppType(AppTypes.CentralApp), ChangesData(True)> _
Public Property WaterNameOnAccount() As String
        Get
            ' The column name lacks the "Water" prefix used by the property name.
            If _oMyRow("NameOnAccount") Is DBNull.Value Then _oMyRow("NameOnAccount") = ""
            Return CType(_oMyRow("NameOnAccount"), String)
        End Get
        Set(ByVal Value As String)
            _oMyRow("NameOnAccount") = Value
            MarkDirty()
        End Set
    End Property

    <AppType(AppTypes.CentralApp), ChangesData(True)> _
Public Property WaterBenefitAmount() As Double
        Get
            If _oMyRow("WaterBenefitAmount") Is DBNull.Value Then _oMyRow("WaterBenefitAmount") = 0
            Return CType(_oMyRow("WaterBenefitAmount"), Double)
        End Get
        Set(ByVal Value As Double)
            _oMyRow("WaterBenefitAmount") = Value
            MarkDirty()
        End Set
    End Property
    <AppType(AppTypes.CentralApp), ChangesData(True)> _
Public Property WaterBenefitAmount2() As Double
        Get
            If _oMyRow("WaterBenefitAmount2") Is DBNull.Value Then _oMyRow("WaterBenefitAmount2") = 0
            Return CType(_oMyRow("WaterBenefitAmount2"), Double)
        End Get
        Set(ByVal Value As Double)
            _oMyRow("WaterBenefitAmount2") = Value
            MarkDirty()
        End Set
    End Property

    <AppType(AppTypes.CentralApp), ChangesData(True)> _
Public Property dteWaterService() As Date
        Get
            ' As with SignDate, the first read fixes today's date into the row.
            If _oMyRow("dteWaterService") Is DBNull.Value Then _oMyRow("dteWaterService") = Now.Date
            Return CType(_oMyRow("dteWaterService"), Date)
        End Get
        Set(ByVal Value As Date)
            _oMyRow("dteWaterService") = Value
            MarkDirty()
        End Set
    End Property
    <AppType(AppTypes.CentralApp), ChangesData(True)> _
    Public Property dteWaterService2() As Date
        Get
            ' Same rule as dteWaterService: the first read stores today's date.
            If _oMyRow("dteWaterService2") Is DBNull.Value Then _oMyRow("dteWaterService2") = Now.Date
            Return CType(_oMyRow("dteWaterService2"), Date)
        End Get
        Set(ByVal Value As Date)
            _oMyRow("dteWaterService2") = Value
            MarkDirty()
        End Set
    End Property

    <AppType(AppTypes.CentralApp), ChangesData(True)> _
Public Property ThreeMonthsOverdue() As Boolean
        Get
            If _oMyRow("ThreeMonthsOverdue") Is DBNull.Value Then _oMyRow("ThreeMonthsOverdue") = False
            Return CType(_oMyRow("ThreeMonthsOverdue"), Boolean)
        End Get
        Set(ByVal Value As Boolean)
            _oMyRow("ThreeMonthsOverdue") = Value
            MarkDirty()
        End Set
    End Property

    <AppType(AppTypes.CentralApp), ChangesData(True)> _
Public Property BeenAssistedThisYear() As Boolean
        Get
            If _oMyRow("BeenAssistedThisYear") Is DBNull.Value Then _oMyRow("BeenAssistedThisYear") = False
            Return CType(_oMyRow("BeenAssistedThisYear"), Boolean)
        End Get
        Set(ByVal Value As Boolean)
            _oMyRow("BeenAssistedThisYear") = Value
            MarkDirty()
        End Set
    End Property

#End Region

    <AppType(AppTypes.CentralApp), ChangesData(True)> _
    Public Property IsHouseholdWithinCityLimits() As Boolean
        Get
            Dim bWithinCity As Boolean = False
            ' Older data sets may lack this column. In that case the getter returns False, and the
            ' setter does nothing and does not mark the object dirty.
            If oMyData.Columns.IndexOf("IsHouseholdWithinCityLimits") <> -1 Then
                If _oMyRow("IsHouseholdWithinCityLimits") Is DBNull.Value Then _oMyRow("IsHouseholdWithinCityLimits") = False
                bWithinCity = CType(_oMyRow("IsHouseholdWithinCityLimits"), Boolean)
            End If
            Return bWithinCity
        End Get
        Set(ByVal Value As Boolean)
            If oMyData.Columns.IndexOf("IsHouseholdWithinCityLimits") <> -1 Then
                _oMyRow("IsHouseholdWithinCityLimits") = Value
                MarkDirty()
            End If
        End Set
    End Property

#End Region

    <AppType(AppTypes.CentralApp), ChangesData(True)> _
    Public Property FamilyDevelopmentMatrix() As DataTable
        Get
            Return _FDMatrixAssessmentList
        End Get
        Set(ByVal value As DataTable)
            ' The caller's table is renamed in place before it is kept. The table is stored by
            ' reference, not copied. Passing Nothing throws.
            value.TableName = "FDMatrixAssessmentList"
            _FDMatrixAssessmentList = value
        End Set
    End Property

    <AppType(AppTypes.CentralApp), ChangesData(True)> _
Default Public Property FamilyDevelopmentMatrixAssessment(ByVal TableName As String) As DataTable
        Get
            ' A name that is not in the data set returns Nothing, not an empty table.
            If _FDMatrixAssessmentDataset.Tables.Contains(TableName) Then
                _FDMatrixAssessment = _FDMatrixAssessmentDataset.Tables(TableName)
                Return _FDMatrixAssessment
            Else
                Return Nothing
            End If
        End Get
        Set(ByVal value As DataTable)
            ' A DataTable can belong to only one DataSet, so a copy is added. Changes made to the
            ' passed table after this call do not reach the stored copy; assign the table again to
            ' update it.
            If _FDMatrixAssessmentDataset.Tables.Contains(TableName) Then
                _FDMatrixAssessmentDataset.Tables.Remove(value.TableName)
            End If
            _FDMatrixAssessmentDataset.Tables.Add(value.Copy)
            _FDMatrixAssessment = value
        End Set
    End Property

    <AppType(AppTypes.CentralApp), ChangesData(True)> _
Public Property FamilyDevelopmentActionPlan() As DataTable
        Get
            Return _FDActionPlan
        End Get
        Set(ByVal Value As DataTable)
            ' The caller's table is renamed in place and kept by reference.
            Value.TableName = "FDActionPlan"
            _FDActionPlan = Value
        End Set
    End Property

    <AppType(AppTypes.CentralApp), ChangesData(True)> _
Public Property FamilyDevelopmentActionPlanGoals(ByVal TableName As String) As DataTable
        Get
            ' A missing name returns Nothing here as well, because the DataTableCollection indexer
            ' yields Nothing for an unknown name.
            _FDActionPlanGoals = _FDActionPlanGoalsDataSet.Tables(TableName)
            Return _FDActionPlanGoals
        End Get
        Set(ByVal Value As DataTable)
            If _FDActionPlanGoalsDataSet.Tables.Contains(TableName) Then
                _FDActionPlanGoalsDataSet.Tables.Remove(Value.TableName)
            End If
            _FDActionPlanGoalsDataSet.Tables.Add(Value.Copy)
            _FDActionPlanGoals = Value
        End Set
    End Property

    <AppType(AppTypes.CentralApp), ChangesData(True)> _
Public Property FamilyDevelopmentActionPlanNotes(ByVal TableName As String) As DataTable
        Get
            _FDActionPlanNotes = _FDActionPlanNotesDataSet.Tables(TableName)
            Return _FDActionPlanNotes
        End Get
        Set(ByVal Value As DataTable)
            If _FDActionPlanNotesDataSet.Tables.Contains(TableName) Then
                _FDActionPlanNotesDataSet.Tables.Remove(Value.TableName)
            End If
            _FDActionPlanNotesDataSet.Tables.Add(Value.Copy)
            _FDActionPlanNotes = Value
        End Set
    End Property

    Friend ReadOnly Property Validator() As AppValidationProvider
        Get
            Return _oValidator
        End Get
    End Property

#End Region

    ''' <summary>
    ''' This overload needs the online flag set; when offline it fails before calling the service.
    ''' </summary>
    Public Sub LoadExisting(ByVal nApplicationKey As Integer)
        Dim byData As Byte() = Nothing
        Try
            ' Failures before data arrives leave byData as Nothing, including the offline
            ' exception and a failed service call. The Finally block then throws the
            ' POSSIBLEBADKEY exception, and that exception replaces the original one. Callers
            ' therefore see this single message for any failure in this method.
            If _bIsOnline = False Then Throw New IsNotOnlineException()
            byData = RIAAWServiceProxy.GetApplicationData(nApplicationKey)
            LoadExisting(byData)
        Finally
            If byData Is Nothing Then
                Dim e As New Exception("POSSIBLEBADKEY: GetApplicationData returned nothing for the application key " & CType(nApplicationKey, String))
                Throw e
            End If
        End Try
    End Sub
    ''' <summary>
    ''' This overload also loads the three family development data sets from files that sit next to
    ''' the main file.
    ''' </summary>
    Public Sub LoadExisting(ByVal sFileName As String)
        Dim byData As Byte()
        Try
            byData = Normetra.Utils.FileSystem.GetFileData(sFileName)
            ' The file is read before this stream opens it. While the stream holds the file with
            ' FileShare.None, every other open of the file fails, including opens from this
            ' process. The stream is stored in a field, so the lock lasts beyond this method.
            _oStream = New FileStream(sFileName, FileMode.OpenOrCreate, FileAccess.Read, FileShare.None)
            LoadExisting(byData)
            ' This flag is set before the three family development files are read. If one of those
            ' reads fails, the flag is already True when the exception leaves the method.
            _bIsSavedLocal = True

            ' This drops the last five characters, which is the length of ".riaa". For example,
            ' "C:\apps\123.riaa" gives "C:\apps\123", and the family development files become
            ' "C:\apps\123FDMA.riaa" and so on. A name shorter than five characters throws here.
            _FDFileName = sFileName.Substring(0, sFileName.Length - 5)
            Dim sFullFileName As String = _FDFileName + "FDMA.riaa"
            byData = Normetra.Utils.FileSystem.GetFileData(sFullFileName)
            _FDMatrixAssessmentDataset = Normetra.Utils.Compression.DecompressDataSet(byData)

            sFullFileName = _FDFileName + "FDAPG.riaa"
            byData = Normetra.Utils.FileSystem.GetFileData(sFullFileName)
            _FDActionPlanGoalsDataSet = Normetra.Utils.Compression.DecompressDataSet(byData)

            sFullFileName = _FDFileName + "FDAPN.riaa"
            byData = Normetra.Utils.FileSystem.GetFileData(sFullFileName)
            _FDActionPlanNotesDataSet = Normetra.Utils.Compression.DecompressDataSet(byData)
        Finally
            byData = Nothing
        End Try
    End Sub
    ''' <summary>
    ''' Tables and columns are looked up by name, so the decompressed data set must contain both an
    ''' "Application" table and a "Members" table.
    ''' </summary>
    Private Sub LoadExisting(ByRef bData() As Byte)
        ' The previous data set is cleared before the new one replaces it.
        If oMyDataSet IsNot Nothing Then oMyDataSet.Clear()
        oMyDataSet = Normetra.Utils.Compression.DecompressDataSet(bData)

        ' Data sets saved without these columns get them added here, empty, so later reads and
        ' writes by column name do not throw. Any new column added to the application row should
        ' get the same check.
        If oMyDataSet.Tables("Application").Columns.Contains("UtilityProviders") = False Then
            oMyDataSet.Tables("Application").Columns.Add("UtilityProviders", Type.GetType("System.String"))
        End If
        If oMyDataSet.Tables("Application").Columns.Contains("SalvationArmy") = False Then
            oMyDataSet.Tables("Application").Columns.Add("SalvationArmy", Type.GetType("System.Boolean"))
        End If
        If oMyDataSet.Tables("Application").Columns.Contains("EF_SP") = False Then
            oMyDataSet.Tables("Application").Columns.Add("EF_SP", Type.GetType("System.Boolean"))
        End If
        If oMyDataSet.Tables("Application").Columns.Contains("PrevAppKey") = False Then
            oMyDataSet.Tables("Application").Columns.Add("PrevAppKey", Type.GetType("System.Int32"))
        End If

        If oMyDataSet.Tables("Members").Columns.Contains("EMailAddress") = False Then
            oMyDataSet.Tables("Members").Columns.Add("EMailAddress", Type.GetType("System.String"))
        End If

        oMyData = oMyDataSet.Tables("Application")

        ' An empty Application table is treated as an unknown key. Only the first row is ever
        ' bound.
        If oMyData.Rows.Count = 0 Then
            Throw New Exception("No application with this key")
        End If

        _oMyRow = oMyData.Rows(0)

        LoadFromDataSet("", "", "", #1/1/1900#, 0, "", "", 0)
    End Sub

End Class

End Namespace
