' Builds one DataSet that holds an application's row with its member, income, note, action, claim,
' referral, trash sticker and lookup tables. It moves that set to and from the client as
' compressed bytes and writes it back to the database in one transaction. LoadExisting and LoadNew
' fill the per-part fields from helper classes and then call SetupDataSet, which moves every table
' into _oApplicationData, gives the key columns negative auto-increment seeds and adds cascading
' foreign keys on ApplicationKey and AppMemberKey. The byte-array constructor instead keeps the
' client's DataSet as sent and only adds ProgramYear when it is absent. Save checks the
' VersionGUID, validates, saves the parts in a fixed order on one transaction, then reloads and
' returns the fresh compressed set, or a compressed set holding only the broken rules when
' validation fails.
Option Explicit On
Imports Normetra.Data
Imports RIAAException

Public Class Application
    Inherits Base

    '   The application data for the entire application
    Private _oApplicationData As DataSet

    ''' <summary>
    ''' Per-part tables, set only by LoadExisting and LoadNew and joined into _oApplicationData by
    ''' SetupDataSet; the byte-array constructor leaves them Nothing, which is why Save reaches
    ''' every part by table name in _oApplicationData instead of through these fields.
    ''' </summary>
    Private _oMembersData As DataTable
    Private _oIncomeTypesData As DataTable
    Private _oIncomeDetailsData As DataTable
    Private _oIncomePeriodData As DataTable
    Private _oIncomeCodeData As DataTable
    Private _oActionsData As DataTable
    Private _oNotesData As DataTable
    Private _oClaimsData As DataTable
    Private _oReferralsData As DataTable
    Private _oTrashStickerData As DataTable
    Private _oMobileCarriers As DataTable
    Private _oMembertoAgencyRelationshipsData As DataTable
    ''' <summary>
    ''' Key of the application row; zero or less means it has never been stored, because
    ''' SetupIdentities hands out -1, -2 and so on, and Save rereads it after SaveApplicationData
    ''' writes the stored key into the row.
    ''' </summary>
    Private _nApplicationKey As Integer

    Public ReadOnly Property ApplicationData() As DataSet
        Get
            Return _oApplicationData
        End Get
    End Property

    ''' <summary>
    ''' Compresses the whole DataSet on every read, schema included, so the byte-array constructor
    ''' on the receiving side gets the tables back with their columns and types.
    ''' </summary>
    Public ReadOnly Property CompressedApplicationData() As Byte()
        Get
            Return Normetra.Utils.Compression.CompressDataSet(_oApplicationData, XmlWriteMode.WriteSchema)
        End Get
    End Property

    ''' <summary>
    ''' Replaces _oApplicationData with a new DataSet on each call, so a reference to the previous
    ''' set no longer reflects this object; of each helper only its table references are kept once
    ''' it has loaded by the same key.
    ''' </summary>
    Public Sub LoadExisting(ByVal nApplicationKey As Integer)
        ' ----------------------------------------------------------------
        ' Load the data for the application with nApplicationKey
        ' ----------------------------------------------------------------
        Dim oMembers As New Members
        Dim oActions As New Actions
        Dim oNotes As New Notes
        Dim oClaims As New Claims
        Dim oReferrals As New Referrals
        Dim oTrashSticker As New TrashSticker

        _oApplicationData = New DataSet

        '   Load the application data and legacy agency
        LoadAppInfo(nApplicationKey)
        ' The table must carry this name before SetupDataSet adds it, because Save, the byte-array
        ' constructor and SetupRelationships all look the table up by name.
        oMyData.TableName = "Application"

        oMembers.LoadExisting(nApplicationKey)
        oActions.LoadExisting(nApplicationKey, 0)
        oNotes.LoadExisting(nApplicationKey, 0)
        oClaims.LoadExisting(nApplicationKey, 0)
        oReferrals.LoadExisting(nApplicationKey, 0)
        oTrashSticker.LoadExisting(nApplicationKey, 0)

        ' Fills the income period, income code and mobile carrier fields; SetupDataSet renames and
        ' adds those tables, so this call has to come before it or SetupDataSet would meet
        ' Nothing.
        LoadIncomeDetailSupportTables()
        '   Set the member specific date
        _oMembersData = oMembers.ObjectData
        _oActionsData = oActions.ObjectData
        _oNotesData = oNotes.ObjectData
        _oClaimsData = oClaims.ObjectData
        _oReferralsData = oReferrals.ObjectData
        _oIncomeTypesData = oMembers.IncomeTypes
        _oIncomeDetailsData = oMembers.IncomeDetails
        _oTrashStickerData = oTrashSticker.ObjectData
        _oMembertoAgencyRelationshipsData = oMembers.MembertoAgencyRelationships

        ' Must run last, since it uses every field assigned above.
        SetupDataSet()
    End Sub

    '=========================================================================
    Public Function Save() As Byte()
        '=========================================================================
        Dim lBefore As Int64
        Dim lAfter As Int64
        Dim lPerfFreq As Int64

        Dim dValidateSeconds As Double
        Dim dSaveSeconds As Double
        Dim dLoadSeconds As Double

        Dim lBeforeSaveTransaction As Int64
        Dim lAfterSaveTransaction As Int64

        ' After LoadNew there is no Application row until the caller adds one; with no row there
        ' is nothing to save, so this fails before any database work is started.
        If oMyData Is Nothing OrElse oMyData.Rows.Count = 0 Then
            Throw New NoDataException()
        End If

        Dim oActions As Actions
        Dim oClaims As Claims
        Dim oMatrixServer As Matrix
        Dim oMembers As Members
        Dim oNotes As Notes
        Dim oReferrals As Referrals
        Dim bData() As Byte

        Dim oTransaction As SqlClient.SqlTransaction = Nothing
        Dim bValid As Boolean = True

        Dim effectiveTimeOut As Int64
        Dim lapsedTransactionTime As Double

        bData = Nothing

        Dim oTrashSticker As TrashSticker

        Dim oValidate As ValidationBrokenRulesProvider

        Dim strValidationBeforeSave As String = ""
        Dim strSaveSteps As String = ""

        dValidateSeconds = 0.0
        lapsedTransactionTime = 0.0
        dSaveSeconds = 0.0
        dLoadSeconds = 0.0

        ' Allowed transaction time; the elapsed time it is compared with below is computed in
        ' milliseconds.
        effectiveTimeOut = SessionMgr.ProxyTimeOut

        Dim nVersion As Integer = -1

        Try
            ' Need timer to check time
            QueryPerformanceCounter(lBefore)

            Dim dcVersionGUID As DataColumn

            ' Adds the column when the posted table lacks it, so the Guid conversion below and
            ' SaveApplicationData always find one; the value put in is a fresh Guid.
            If Not oMyData.Columns.Contains("VersionGUID") Then
                dcVersionGUID = New DataColumn
                Dim uidVersionGUID As New Guid()

                dcVersionGUID.ColumnName = "VersionGUID"
                dcVersionGUID.AllowDBNull = True
                oMyData.Columns.Add(dcVersionGUID)
                uidVersionGUID = Guid.NewGuid()
                oMyData.Rows(0)("VersionGUID") = uidVersionGUID
            End If

            '   Check if the application has changed
            _nApplicationKey = CInt(oMyData.Rows(0)("ApplicationKey"))

            ' Only stored applications, with positive keys, are checked; an unsaved one keeps
            ' nVersion at -1.
            If _nApplicationKey > 0 Then
                nVersion = ApplicationHasChanged(_nApplicationKey, CType(oMyData.Rows(0)("VersionGUID"), Guid))
            End If

            ' With the results ApplicationHasChanged documents, 1 (matching) and -1 (not stored,
            ' or never checked) pass because their absolute value is 1; 0 means the stored
            ' application changed since this copy was loaded, and any other value is unexpected,
            ' and both stop the save before validation.
            If nVersion = 0 Then
                Throw New ApplicationException("Concurrency_c")
            ElseIf Math.Abs(nVersion) <> 1 Then
                Throw New ApplicationException("Concurrency_d")
            End If

            ' strSaveSteps collects a trail of steps that the outer Catch appends to the error
            ' message, so a failure shows how far the save got.
            strSaveSteps = "Instantiating BrokenRulesProvider"
            oValidate = New ValidationBrokenRulesProvider(_nApplicationKey, _oApplicationData)
            strSaveSteps += vbCrLf + "BrokenRulesProvider instantiated"

            strSaveSteps += vbCrLf + "Calling ValidateApplication"
            oValidate.ValidateApplication()

            strSaveSteps += vbCrLf + "Validated application"

            ' A non-uploadable rule or an unacknowledged rule blocks the save; then the broken
            ' rules are returned instead of application data.
            If oValidate.HasNonUploadableBrokenRules Then
                strSaveSteps += vbCrLf + "oValidate.HasNonUploadableBrokenRules = true"
                bValid = False
            Else
                If oValidate.HasNonAcknowledgedBrokenRules Then
                    strSaveSteps += vbCrLf + "oValidate.HasNonAcknowledgedBrokenRules = true"
                    bValid = False
                Else

                    strSaveSteps += vbCrLf + "Validation succeeded"

                    bValid = True
                    ' For an unsaved application any single broken-rule row whose IsUploadable is
                    ' false also blocks the save.
                    If _nApplicationKey < 0 Then
                        For Each oBrokenRuleRow As Object In oValidate.BrokenRules.Rows
                            If Not oBrokenRuleRow("IsUploadable") Then
                                bValid = False
                            End If
                        Next

                    End If
                End If ' test for Non-acknowledged broken rule
            End If
            ' test for Non-uploadable broken rule
            QueryPerformanceCounter(lAfter)
            QueryPerformanceFrequency(lPerfFreq)
            ' Validation time in seconds; it is written to the save log only when the save
            ' succeeds.
            dValidateSeconds = (lAfter - lBefore) / lPerfFreq

            If bValid Then    ' If bValid
                QueryPerformanceCounter(lBefore)
                strSaveSteps += vbCrLf + "Getting transaction"
                ' Every part saved below uses this one transaction, so they commit or roll back
                ' together.
                oTransaction = MyBase.GetTransaction(IsolationLevel.ReadUncommitted)
                QueryPerformanceCounter(lBeforeSaveTransaction)

                strSaveSteps += vbCrLf + "Got transaction"

                strSaveSteps += vbCrLf + "Saving application data"
                SaveApplicationData(oTransaction, strSaveSteps)

                QueryPerformanceCounter(lAfterSaveTransaction)
                ' Elapsed time since the transaction began, in milliseconds: 30,000,000 ticks at
                ' 10,000,000 per second gives 3000. The same check follows each step, so a step
                ' that overruns is only noticed after it ends, and the throw leads to the rollback
                ' in the Catch.
                lapsedTransactionTime = (lAfterSaveTransaction - lBeforeSaveTransaction) / lPerfFreq * 1000.0

                If lapsedTransactionTime > effectiveTimeOut Then
                    Throw New ApplicationException("Transaction is taking too long, got to call to SaveApplicationData()")
                End If


                strSaveSteps += vbCrLf + "Saved application data"

                ' SaveApplicationData has written the stored key into the row; through the
                ' cascading ApplicationKey foreign keys a new application at -1 has its child rows
                ' carrying -1 moved to the stored key as well, so the parts built below see real
                ' keys.
                _nApplicationKey = CInt(oMyData.Rows(0)("ApplicationKey"))
                strSaveSteps += vbCrLf + "Saving warnings"
                ' Each broken-rule row still present is recorded as a warning inside the
                ' transaction.
                For Each oBrokenRuleRow As DataRow In oValidate.BrokenRules.Rows
                    SaveWarnings(_nApplicationKey, CStr(oBrokenRuleRow.Item("RuleDesc")), oTransaction)
                Next

                ' The same dictionary is passed to Members.Save and later to Claims.Save, so
                ' members have to be saved before claims.
                Dim dictTempMembers As New Dictionary(Of Integer, Integer)
                strSaveSteps += vbCrLf + "Instantiating members"
                ' Members receives the member table together with the income type, income detail
                ' and agency relationship tables, all taken by name from the current set.
                oMembers = New Members(_nApplicationKey, _oApplicationData.Tables("Members"), _oApplicationData.Tables("IncomeTypes"), _oApplicationData.Tables("IncomeDetails"), _oApplicationData.Tables("MembertoAgencyRelationships"))
                strSaveSteps += vbCrLf + "Saving members"
                oMembers.Save(dictTempMembers, oTransaction)

                QueryPerformanceCounter(lAfterSaveTransaction)
                lapsedTransactionTime = (lAfterSaveTransaction - lBeforeSaveTransaction) / lPerfFreq * 1000.0

                If lapsedTransactionTime > effectiveTimeOut Then
                    Throw New ApplicationException("Transaction is taking too long, got to call to Members.Save()")
                End If

                strSaveSteps += vbCrLf + "Members saved"

                strSaveSteps += vbCrLf + "Instantiating notes"
                oNotes = New Notes(_nApplicationKey, _oApplicationData.Tables("Notes"))
                strSaveSteps += vbCrLf + "Saving notes"
                oNotes.Save(oTransaction)

                QueryPerformanceCounter(lAfterSaveTransaction)
                lapsedTransactionTime = (lAfterSaveTransaction - lBeforeSaveTransaction) / lPerfFreq * 1000.0

                If lapsedTransactionTime > effectiveTimeOut Then
                    Throw New ApplicationException("Transaction is taking too long, got to call to Notes.Save()")
                End If

                strSaveSteps += vbCrLf + "Notes saved"

                strSaveSteps += vbCrLf + "Instantiating referrals"
                oReferrals = New Referrals(_nApplicationKey, _oApplicationData.Tables("Referrals"))
                strSaveSteps += vbCrLf + "Saving referrals"
                oReferrals.Save(oTransaction)

                QueryPerformanceCounter(lAfterSaveTransaction)
                lapsedTransactionTime = (lAfterSaveTransaction - lBeforeSaveTransaction) / lPerfFreq * 1000.0

                If lapsedTransactionTime > effectiveTimeOut Then
                    Throw New ApplicationException("Transaction is taking too long, got to call to Referrals.Save()")
                End If

                strSaveSteps += vbCrLf + "Referrals saved"

                strSaveSteps += vbCrLf + "Instantiating actions"
                oActions = New Actions(_nApplicationKey, _oApplicationData.Tables("Actions"))
                strSaveSteps += vbCrLf + "Saving actions"
                oActions.Save(oTransaction)

                QueryPerformanceCounter(lAfterSaveTransaction)
                lapsedTransactionTime = (lAfterSaveTransaction - lBeforeSaveTransaction) / lPerfFreq * 1000.0

                If lapsedTransactionTime > effectiveTimeOut Then
                    Throw New ApplicationException("Transaction is taking too long, got to call to Action.Save()")
                End If

                strSaveSteps += vbCrLf + "Actions saved"

                strSaveSteps += vbCrLf + "Instantiating claims"
                oClaims = New Claims(_nApplicationKey, _oApplicationData.Tables("Claims"))
                strSaveSteps += vbCrLf + "Saving claims"
                oClaims.Save(dictTempMembers, oTransaction)

                QueryPerformanceCounter(lAfterSaveTransaction)
                lapsedTransactionTime = (lAfterSaveTransaction - lBeforeSaveTransaction) / lPerfFreq * 1000.0

                If lapsedTransactionTime > effectiveTimeOut Then
                    Throw New ApplicationException("Transaction is taking too long, got to call to Claims.Save()")
                End If

                strSaveSteps += vbCrLf + "Claims saved"

                strSaveSteps += vbCrLf + "Instantiating trash stickers"
                oTrashSticker = New TrashSticker(_nApplicationKey, _oApplicationData.Tables("TrashStickers"))
                strSaveSteps += vbCrLf + "Saving trash stickers"
                oTrashSticker.Save(oTransaction)

                QueryPerformanceCounter(lAfterSaveTransaction)
                lapsedTransactionTime = (lAfterSaveTransaction - lBeforeSaveTransaction) / lPerfFreq * 1000.0

                If lapsedTransactionTime > effectiveTimeOut Then
                    Throw New ApplicationException("Transaction is taking too long, got to call to TrashSticker.Save()")
                End If

                strSaveSteps += vbCrLf + "Trash stickers saved"

                strSaveSteps += vbCrLf + "Instantiating Matrix Server"
                ' CurrentMatrix comes only from the posted DataSet; neither LoadExisting nor
                ' LoadNew creates it.
                oMatrixServer = New Matrix(_nApplicationKey, _oApplicationData.Tables("CurrentMatrix"))

                strSaveSteps += vbCrLf + "Saving Matrix"
                oMatrixServer.Save(oTransaction)

                QueryPerformanceCounter(lAfterSaveTransaction)
                lapsedTransactionTime = (lAfterSaveTransaction - lBeforeSaveTransaction) / lPerfFreq * 1000.0

                If lapsedTransactionTime > effectiveTimeOut Then
                    Throw New ApplicationException("Transaction is taking too long, got to call to Matrix.Save()")
                End If

                strSaveSteps += vbCrLf + "Matrix saved"

                strSaveSteps += vbCrLf + "Committing transaction"
                ' After Commit the reference is cleared, so if the reload below fails the Catch
                ' does not try to roll back a committed transaction and the Finally does not
                ' dispose it again.
                oTransaction.Commit()
                oTransaction.Dispose()
                oTransaction = Nothing
                strSaveSteps += vbCrLf + "Transaction committed"

                QueryPerformanceCounter(lAfter)
                QueryPerformanceFrequency(lPerfFreq)
                dSaveSeconds = (lAfter - lBefore) / lPerfFreq

                QueryPerformanceCounter(lBefore)
                strSaveSteps += vbCrLf + "Loading application"
                ' Reloads from the database so the returned bytes carry stored keys and the new
                ' VersionGUID rather than the posted data; this also replaces _oApplicationData.
                LoadExisting(_nApplicationKey)

                strSaveSteps += vbCrLf + "Returning application data"
                ' Same compressed format, with schema, as CompressedApplicationData, so the client
                ' reads a successful result the way it reads a load.
                bData = Normetra.Utils.Compression.CompressDataSet(_oApplicationData, XmlWriteMode.WriteSchema)

                QueryPerformanceCounter(lAfter)
                QueryPerformanceFrequency(lPerfFreq)
                dLoadSeconds = (lAfter - lBefore) / lPerfFreq

                ' Appends one timing row to the save log XML file. Every error here is swallowed,
                ' so a log problem never turns a committed save into a failure. The file must
                ' already hold the RIAASaveLog table, which ClearSaveLog keeps.
                Try
                    Dim ds As New DataSet
                    Dim sPath As String = System.Web.HttpRuntime.AppDomainAppPath.ToString() + "reports\RIAASaveLog.dts"
                    ds.ReadXml(sPath)

                    Dim dr As DataRow = ds.Tables("RIAASaveLog").NewRow()
                    dr.Item("ApplicationKey") = _nApplicationKey
                    dr.Item("TransDate") = Now()
                    dr.Item("ValidationTime") = dValidateSeconds
                    dr.Item("SaveTime") = dSaveSeconds
                    dr.Item("LoadTime") = dLoadSeconds

                    ds.Tables("RIAASaveLog").Rows.Add(dr)

                    ds.WriteXml(sPath, XmlWriteMode.WriteSchema)
                Catch
                End Try

            Else ' application not saved
                '   Need to generate a Broken Rules file.
                Dim ds As New DataSet

                ' The client gets only a copy of the broken rules table, compressed like a
                ' successful result; the copy is needed because a DataTable can belong to only one
                ' DataSet.
                strSaveSteps += vbCrLf + "Application not valid, creating broken rules"

                '   Add the broken rules to the dataset
                ds.Tables.Add(oValidate.BrokenRules.Copy())

                bData = Normetra.Utils.Compression.CompressDataSet(ds, XmlWriteMode.WriteSchema)
            End If ' if valid
        Catch ex As Exception
            ' Rollback errors are swallowed so that the original error is the one reported, with
            ' the step trail appended.
            Try
                If Not oTransaction Is Nothing Then
                    oTransaction.Rollback()
                End If
            Catch exRollback As Exception
            End Try
            Throw New ApplicationException(ex.Message + vbCrLf + strSaveSteps)
        Finally
            ' Still holds a transaction only when the Try ended before Commit.
            If Not oTransaction Is Nothing Then
                oTransaction.Dispose()
                oTransaction = Nothing
            End If
        End Try

        Return bData
    End Function

    ''' <summary>
    ''' Renames each part table and moves it out of whatever DataSet its helper put it in. A
    ''' DataTable can belong to only one DataSet, so each one must be detached before Tables.Add,
    ''' which would otherwise throw.
    ''' </summary>
    Private Sub SetupDataSet()
        '=========================================================================
        '   Load the rest of the datasets and relationships
        '=========================================================================

        _oMembersData.TableName = "Members"
        _oIncomeTypesData.TableName = "IncomeTypes"
        _oIncomeDetailsData.TableName = "IncomeDetails"
        _oIncomePeriodData.TableName = "IncomePeriods"
        _oIncomeCodeData.TableName = "IncomeCodes"

        _oActionsData.TableName = "Actions"
        _oNotesData.TableName = "Notes"
        _oClaimsData.TableName = "Claims"
        _oReferralsData.TableName = "Referrals"
        _oTrashStickerData.TableName = "TrashStickers"
        _oMobileCarriers.TableName = "MobileCarriers"

        _oMembertoAgencyRelationshipsData.TableName = "MembertoAgencyRelationships"
        If Not oMyData.DataSet Is Nothing Then
            oMyData.DataSet.Tables.Remove(oMyData)
        End If
        If Not _oMembersData.DataSet Is Nothing Then
            _oMembersData.DataSet.Tables.Remove(_oMembersData)
        End If
        If Not _oIncomeTypesData.DataSet Is Nothing Then
            _oIncomeTypesData.DataSet.Tables.Remove(_oIncomeTypesData)
        End If
        If Not _oIncomeDetailsData.DataSet Is Nothing Then
            _oIncomeDetailsData.DataSet.Tables.Remove(_oIncomeDetailsData)
        End If
        If Not _oIncomePeriodData.DataSet Is Nothing Then
            _oIncomePeriodData.DataSet.Tables.Remove(_oIncomePeriodData)
        End If
        If Not _oIncomeCodeData.DataSet Is Nothing Then
            _oIncomeCodeData.DataSet.Tables.Remove(_oIncomeCodeData)
        End If
        If Not _oNotesData.DataSet Is Nothing Then
            _oNotesData.DataSet.Tables.Remove(_oNotesData)
        End If
        If Not _oActionsData.DataSet Is Nothing Then
            _oActionsData.DataSet.Tables.Remove(_oActionsData)
        End If
        If Not _oClaimsData.DataSet Is Nothing Then
            _oClaimsData.DataSet.Tables.Remove(_oClaimsData)
        End If
        If Not _oReferralsData.DataSet Is Nothing Then
            _oReferralsData.DataSet.Tables.Remove(_oReferralsData)
        End If
        If Not _oTrashStickerData.DataSet Is Nothing Then
            _oTrashStickerData.DataSet.Tables.Remove(_oTrashStickerData)
        End If
        If Not _oMobileCarriers.DataSet Is Nothing Then
            _oMobileCarriers.DataSet.Tables.Remove(_oMobileCarriers)
        End If
        If Not _oMembertoAgencyRelationshipsData.DataSet Is Nothing Then
            _oMembertoAgencyRelationshipsData.DataSet.Tables.Remove(_oMembertoAgencyRelationshipsData)
        End If

        ' The order of these adds only sets the order of Tables; every lookup elsewhere is by
        ' name.
        _oApplicationData.Tables.Add(oMyData)
        _oApplicationData.Tables.Add(_oMembersData)
        _oApplicationData.Tables.Add(_oIncomeTypesData)
        _oApplicationData.Tables.Add(_oIncomeDetailsData)
        _oApplicationData.Tables.Add(_oIncomePeriodData)
        _oApplicationData.Tables.Add(_oIncomeCodeData)
        _oApplicationData.Tables.Add(_oNotesData)
        _oApplicationData.Tables.Add(_oActionsData)
        _oApplicationData.Tables.Add(_oClaimsData)
        _oApplicationData.Tables.Add(_oReferralsData)
        _oApplicationData.Tables.Add(_oTrashStickerData)
        _oApplicationData.Tables.Add(_oMobileCarriers)
        _oApplicationData.Tables.Add(_oMembertoAgencyRelationshipsData)

        '   Add in the app-level/default unique constraint for auto-inc columns...
        '   necessary when adding a member-level record
        SetupIdentities()
        ' Relationships come after all tables are in the set, because each constraint joins
        ' columns from two tables of _oApplicationData.
        SetupRelationships()
    End Sub

    ''' <summary>
    ''' Rows added on the client get keys counting down from -1 (-1, -2, -3), so they cannot clash
    ''' with stored keys, which Save treats as positive, and Save recognises a new application by a
    ''' key below zero.
    ''' </summary>
    Private Sub SetupIdentities()
        '==============================================
        'Table identity defaults
        '==============================================

        'Set the Application table default seeds
        With oMyData.Columns("ApplicationKey")
            .AutoIncrement = True
            .AutoIncrementSeed = -1
            .AutoIncrementStep = -1
        End With

        'Set the Member table default seeds
        With _oMembersData.Columns("AppMemberKey")
            .AutoIncrement = True
            .AutoIncrementSeed = -1
            .AutoIncrementStep = -1
        End With

        'Set the IncomeTypes table default seeds
        With _oIncomeTypesData.Columns("AppMembersIncomeTypeKey")
            .AutoIncrement = True
            .AutoIncrementSeed = -1
            .AutoIncrementStep = -1
        End With

        'Set the IncomeDetails table default seeds
        With _oIncomeDetailsData.Columns("ApplicationMemberIncomeDetailKey")
            .AutoIncrement = True
            .AutoIncrementSeed = -1
            .AutoIncrementStep = -1
        End With

        'Set the Notes table default seeds
        With _oNotesData.Columns("ApplicationNoteKey")
            .AutoIncrement = True
            .AutoIncrementSeed = -1
            .AutoIncrementStep = -1
        End With


        'Set the Actions table default seeds
        With _oActionsData.Columns("ApplicationActionKey")
            .AutoIncrement = True
            .AutoIncrementSeed = -1
            .AutoIncrementStep = -1
        End With

        'Set the Claims table default seeds
        With _oClaimsData.Columns("ClaimKey")
            .AutoIncrement = True
            .AutoIncrementSeed = -1
            .AutoIncrementStep = -1
        End With


        'Set the Referrals table default seeds
        With _oReferralsData.Columns("ApplicationReferralKey")
            .AutoIncrement = True
            .AutoIncrementSeed = -1
            .AutoIncrementStep = -1
        End With


        'Set the TrashStickers table default seeds
        With _oTrashStickerData.Columns("TrashStickerKey")
            .AutoIncrement = True
            .AutoIncrementSeed = -1
            .AutoIncrementStep = -1
        End With


    End Sub

    ''' <summary>
    ''' Links every table that has an ApplicationKey column to the Application table, then
    ''' IncomeTypes and IncomeDetails to Members by AppMemberKey. The Cascade update rule is what
    ''' lets a key written into a parent row on save flow into its child rows.
    ''' </summary>
    Private Sub SetupRelationships()
        '=========================================================================
        Dim sFKName As String = ""
        Dim oParentColumn As DataColumn
        Dim oParentTable As DataTable
        '
        '   Setup all the relationships within the passed portion of the dataset
        '
        '=========================================================================

        oParentTable = oMyData
        oParentColumn = oParentTable.Columns("ApplicationKey")

        ' With constraints enforced, adding a foreign key checks the rows already present, so a
        ' child row whose key has no parent row makes the Add throw.
        _oApplicationData.EnforceConstraints = True

        For Each oTable As DataTable In _oApplicationData.Tables
            ' The Application table itself is skipped, and tables without an ApplicationKey column
            ' get no link.
            If (oTable Is oParentTable) Then
            ElseIf oTable.Columns.Contains("ApplicationKey") Then
                ' Constraint names are Application_ plus the table name, for example
                ' Application_Notes.
                sFKName = "Application_" & oTable.TableName
                If Not _oApplicationData.Relations.Contains(sFKName) Then
                    Dim oFKConstraint As ForeignKeyConstraint
                    Dim oChildColumn As DataColumn

                    oChildColumn = oTable.Columns("ApplicationKey")
                    oFKConstraint = New ForeignKeyConstraint(sFKName, oParentColumn, oChildColumn)
                    oFKConstraint.UpdateRule = Rule.Cascade
                    oTable.Constraints.Add(oFKConstraint)
                End If
            End If
        Next

        ' When a member's AppMemberKey changes, the IncomeTypes rows with the same key follow it;
        ' the block below does the same for IncomeDetails.
        If Not _oApplicationData.Relations.Contains("AppMembers_IncomeTypes") Then

            Dim oFKConstraint As ForeignKeyConstraint

            oFKConstraint = New ForeignKeyConstraint("AppMembers_IncomeTypes", _oApplicationData.Tables("Members").Columns("AppMemberKey"), _oApplicationData.Tables("IncomeTypes").Columns("AppMemberKey"))
            oFKConstraint.UpdateRule = Rule.Cascade
            _oApplicationData.Tables("IncomeTypes").Constraints.Add(oFKConstraint)
        End If
        If Not _oApplicationData.Relations.Contains("AppMembers_IncomeDetails") Then

            Dim oFKConstraint As ForeignKeyConstraint

            oFKConstraint = New ForeignKeyConstraint("AppMembers_IncomeDetails", _oApplicationData.Tables("Members").Columns("AppMemberKey"), _oApplicationData.Tables("IncomeDetails").Columns("AppMemberKey"))
            oFKConstraint.UpdateRule = Rule.Cascade
            _oApplicationData.Tables("IncomeDetails").Constraints.Add(oFKConstraint)
        End If
    End Sub

    ''' <summary>
    ''' Builds the same set of tables as LoadExisting, but empty; with no Application row, the
    ''' caller must add one before Save, which otherwise throws NoDataException.
    ''' </summary>
    Public Sub LoadNew()
        Dim oMembers As New Members
        Dim oActions As New Actions
        Dim oNotes As New Notes
        Dim oClaims As New Claims
        Dim oReferrals As New Referrals
        Dim oTrashSticker As New TrashSticker

        _oApplicationData = New DataSet

        LoadAppInfo(-999)
        oMyData.TableName = "Application"

        oMembers.LoadNew()
        oActions.LoadNew()
        oNotes.LoadNew()
        oClaims.LoadNew()
        oReferrals.LoadNew()
        oTrashSticker.LoadNew()

        LoadIncomeDetailSupportTables()
        '   Set the member specific date
        _oMembersData = oMembers.ObjectData
        _oActionsData = oActions.ObjectData
        _oNotesData = oNotes.ObjectData
        _oClaimsData = oClaims.ObjectData
        _oReferralsData = oReferrals.ObjectData
        _oIncomeTypesData = oMembers.IncomeTypes
        _oIncomeDetailsData = oMembers.IncomeDetails
        _oTrashStickerData = oTrashSticker.ObjectData
        _oMembertoAgencyRelationshipsData = oMembers.MembertoAgencyRelationships

        SetupDataSet()
    End Sub

#Region "Constructors "
    Public Sub New()
        ' empty constructor
    End Sub
    ''' <summary>
    ''' Rebuilds the object from client bytes, requiring an Application table with at least one row
    ''' and the eight other part tables; CurrentMatrix and the lookup tables are not checked. The
    ''' DataSet is kept as sent, without SetupDataSet.
    ''' </summary>
    Public Sub New(ByRef bData As Byte())
        Dim ds As DataSet
        Dim objProgramYear As SupportingData.ProgramYears
        Dim objProgramYearColumn As DataColumn

        Try
            ds = Normetra.Utils.Compression.DecompressDataSet(bData)
            If Not ds.Tables.Contains("Application") OrElse ds.Tables("Application").Rows.Count = 0 Then
                Throw New MissingDataTableException("Application")
            End If
            If Not ds.Tables.Contains("Members") Then
                Throw New MissingDataTableException("Members")
            End If
            If Not ds.Tables.Contains("IncomeTypes") Then
                Throw New MissingDataTableException("IncomeTypes")
            End If
            If Not ds.Tables.Contains("IncomeDetails") Then
                Throw New MissingDataTableException("IncomeDetails")
            End If
            If Not ds.Tables.Contains("Notes") Then
                Throw New MissingDataTableException("Notes")
            End If
            If Not ds.Tables.Contains("Actions") Then
                Throw New MissingDataTableException("Actions")
            End If
            If Not ds.Tables.Contains("Referrals") Then
                Throw New MissingDataTableException("Referrals")
            End If
            If Not ds.Tables.Contains("Claims") Then
                Throw New MissingDataTableException("Claims")
            End If
            If Not ds.Tables.Contains("TrashStickers") Then
                Throw New MissingDataTableException("TrashStickers")
            End If

            _oApplicationData = ds

            oMyData = ds.Tables("Application")
            _nApplicationKey = CInt(oMyData.Rows(0)("ApplicationKey"))

            ' ProgramYear is derived only when the column is missing; an existing column keeps
            ' whatever values it has.
            If Not _oApplicationData.Tables("Application").Columns.Contains("ProgramYear") Then
                'create a data column for ProgramYear

                objProgramYearColumn = New DataColumn
                objProgramYearColumn.ColumnName = "ProgramYear"
                objProgramYearColumn.DataType = GetType(Integer)
                oMyData.Columns.Add(objProgramYearColumn)

                'get the app start date and use that with the program year table
                'to get the proper program year for the application
                objProgramYear = New SupportingData.ProgramYears
                objProgramYear.LoadExisting()

                Dim dvProgramYear As DataView = New DataView(objProgramYear.ObjectData)
                Dim dteStartDate As Date = CType(oMyData.Rows(0)("dteApplication"), Date)

                ' Selects the program year whose StartDate to EndDate range includes the
                ' application date, both ends inclusive. The date is written as a #MM/dd/yyyy#
                ' literal with the invariant culture so the filter parses the same under any
                ' server culture.
                dvProgramYear.RowFilter = "#" & dteStartDate.ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture) & "#" & " >= StartDate AND #" & dteStartDate.ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture) & "# <=EndDate"

                'if Program Year is not found for the application start date, try it for current date
                If dvProgramYear.Count = 0 Then
                    ' Fallback order is the application date, then today's date, then the calendar
                    ' year of today; when several ranges match, the first row of the view is used.
                    dvProgramYear.RowFilter = "#" & Now().ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture) & "#" & " >= StartDate AND #" & Now().ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture) & "# <=EndDate"

                    'if Program Year is not found for current date, then use current year
                    If dvProgramYear.Count = 0 Then
                        oMyData.Rows(0).Item("ProgramYear") = DateAndTime.Year(DateAndTime.Now)
                    Else
                        'use Program Year found for the curent date
                        oMyData.Rows(0).Item("ProgramYear") = dvProgramYear.Item(0).Item("ProgramYear")
                    End If
                Else
                    'use Program Year found for the application start date
                    oMyData.Rows(0).Item("ProgramYear") = dvProgramYear.Item(0).Item("ProgramYear")
                End If
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
#End Region

    ''' <summary>
    ''' Returns the whole save log that Save appends to; ReadXml throws if the file does not exist.
    ''' </summary>
    Public Function GetSaveLog() As DataTable
        Dim sPath As String = System.Web.HttpRuntime.AppDomainAppPath.ToString() + "reports\RIAASaveLog.dts"
        Dim ds As New DataSet

        ds.ReadXml(sPath)

        Return ds.Tables("RIAASaveLog")
    End Function

    ''' <summary>
    ''' Loads the Application row (-999: none, only the columns) into oMyData.
    ''' </summary>
    Private Sub LoadAppInfo(ByVal nApplicationKey As Integer)
        ' The same stored procedure serves existing and new applications; only the key decides
        ' whether a row comes back.
        Dim oCmd As SqlClient.SqlCommand = getRoeCommand()
        oCmd.CommandText = "Application_sel"
        oCmd.Parameters.Add("@ApplicationKey", SqlDbType.Int).Value = nApplicationKey
        FillFromSP(oCmd, TABLENAME_APPLICATION)
    End Sub

    ''' <summary>
    ''' Loads the income period, income code and mobile carrier lookups the application carries.
    ''' </summary>
    Private Sub LoadIncomeDetailSupportTables()
        Dim oCmd As SqlClient.SqlCommand = getRoeCommand()
        oCmd.CommandText = "IncomeDetailSupport_sel"
        ' The three lookups come back as three result sets, and their order fixes which field gets
        ' which table.
        Dim oDS As DataSet = runSPDS(oCmd, Nothing, True)
        _oIncomePeriodData = oDS.Tables(0)
        _oIncomeCodeData = oDS.Tables(1)
        _oMobileCarriers = oDS.Tables(2)
    End Sub

    ''' <summary>
    ''' Compares the stored VersionGUID with the posted one: 1 when they match, 0 when the stored
    ''' application has changed since, -1 when it is not stored.
    ''' </summary>
    Private Function ApplicationHasChanged(ByVal nApplicationKey As Integer, ByVal gVersionGUID As Guid) As Integer
        Dim oCmd As SqlClient.SqlCommand = getRoeCommand()
        With oCmd
            .CommandText = "ApplicationVersion_chk"
            .Parameters.Add("@ApplicationKey", SqlDbType.Int).Value = nApplicationKey
            .Parameters.Add("@VersionGUID", SqlDbType.UniqueIdentifier).Value = gVersionGUID
            .Parameters.Add("@Result", SqlDbType.Int).Direction = ParameterDirection.Output
        End With
        ' Runs outside the save transaction, before that transaction is begun.
        runSP(oCmd)
        Return CInt(oCmd.Parameters("@Result").Value)
    End Function

    ''' <summary>
    ''' Saves the Application row with a new VersionGUID; a new application gets its key here.
    ''' </summary>
    Private Sub SaveApplicationData(ByRef oTrans As SqlClient.SqlTransaction, ByRef sLog As String)
        Dim oRow As DataRow = oMyData.Rows(0)
        ' A fresh VersionGUID is written on every save, so other copies still holding the previous
        ' value no longer match it.
        oRow("VersionGUID") = Guid.NewGuid()
        sLog += vbCrLf + "Saving application row"
        ' The key returned by the stored procedure is written back into the row; for a new
        ' application this change fires the cascading updates set up in SetupRelationships.
        oRow("ApplicationKey") = RunSPForRow("Application_cod", oRow, "ApplicationKey", oTrans)
    End Sub

    Private Sub SaveWarnings(ByVal nApplicationKey As Integer, ByVal sRuleDesc As String, ByRef oTrans As SqlClient.SqlTransaction)
        Dim oCmd As SqlClient.SqlCommand = getRoeCommand()
        With oCmd
            .CommandText = "ApplicationWarnings_ins"
            .Parameters.Add("@ApplicationKey", SqlDbType.Int).Value = nApplicationKey
            ' The rule text is sent as a varchar parameter of size 500.
            .Parameters.Add("@RuleDesc", SqlDbType.VarChar, 500).Value = sRuleDesc
        End With
        runSP(oCmd, oTrans)
    End Sub

    ''' <summary>
    ''' Deletes a stored application with all its parts.
    ''' </summary>
    Public Sub Delete(ByVal nApplicationKey As Integer)
        ' Runs without a transaction and leaves any loaded DataSet untouched.
        Dim oCmd As SqlClient.SqlCommand = getRoeCommand()
        oCmd.CommandText = "Application_del"
        oCmd.Parameters.Add("@ApplicationKey", SqlDbType.Int).Value = nApplicationKey
        runSP(oCmd)
    End Sub

    ''' <summary>
    ''' Records who viewed the SSNs of an application: bData is the compressed table the client sends
    ''' (UserKey, ApplicationKey, dteApplication, HohSSN, MemberSSNs), one row a view.
    ''' </summary>
    Public Sub SaveSSNViewingInfo(ByRef bData As Byte())
        ' Each row is sent by its own call, with no shared transaction here; the empty table name
        ' is passed as is.
        For Each oRow As DataRow In Normetra.Utils.Compression.DecompressDataTable(bData, "").Rows
            RunSPForRow("SSNViewingLog_ins", oRow, "")
        Next
    End Sub

    ''' <summary>
    ''' Rewrites the file with only its schema, which drops every logged row but keeps the
    ''' RIAASaveLog table definition that Save needs in order to append.
    ''' </summary>
    Public Sub ClearSaveLog()
        Dim sPath As String = System.Web.HttpRuntime.AppDomainAppPath.ToString() + "reports\RIAASaveLog.dts"
        Dim ds As New DataSet

        ds.ReadXml(sPath)
        ds.WriteXmlSchema(sPath)
    End Sub

End Class
