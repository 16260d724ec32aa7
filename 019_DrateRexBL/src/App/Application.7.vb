Option Explicit On

#Region " Imports "

Imports System.Data.SqlClient
Imports System.IO
Imports System.Windows.Forms
Imports DrateRex.BL.WelleFen
Imports DrateRex.BL.Security
Imports DrateRex.BL.Common
Imports DrateRex.BL.Agency
Imports DrateRex.BL.FundSrc
Imports DrateRex.BL.PovGuide
Imports DrateRex.BL.User
Imports DrateRex.BL.Vendors
Imports DrateRex.BL.RestrictedSSN
Imports DrateRex.BL.Codes
Imports DrateRex.BL.ActionsStuff
Imports DrateRex.BL.RIAAException
Imports DrateRex.BL.ClaimType
Imports DrateRex.BL.CymeNia

#End Region

Namespace App

Partial Public Class Application
    Inherits WelleFen.Base

#Region "Methods"

    ''' <summary>
    ''' Recounts household members by age band and status, then recalculates the matrix. Returns
    ''' without changes when members or matrix are missing; _oHOH must be set.
    ''' </summary>
    Friend Sub CalculateCounts()
        Dim nMemberAge As Integer
        Dim oMember As Member

        If _oMembers Is Nothing Then Exit Sub
        If _oMatrix Is Nothing Then Exit Sub

        Try
            ' Reset first so repeated calls don't accumulate.
            _nCount0_18 = 0
            _nCount0_2 = 0
            _nCount0_5 = 0
            _nCount3_5 = 0
            _nCountDisabled = 0
            _nCountElderly = 0
            _nCountInHousehold = 0
            _nCountNativeAmerican = 0
            _nCountVeterans = 0

            _nCountInHousehold = _oMembers.Count

            For Each oMember In _oMembers
                ' The head of household is skipped here and counted once below, so it is not
                ' counted twice when it is also in _oMembers. The age bands overlap: a 4-year-old
                ' counts in 3_5, 0_5 and 0_18.
                If Not oMember.IsHOH Then
                    nMemberAge = Convert.ToInt32(oMember.Age)
                    If oMember.Disabled Then _nCountDisabled += 1
                    If oMember.Veteran Then _nCountVeterans += 1
                    If nMemberAge >= 60 Then _nCountElderly += 1
                    If nMemberAge <= 2 Then _nCount0_2 += 1
                    If nMemberAge >= 3 AndAlso nMemberAge <= 5 Then _nCount3_5 += 1
                    If nMemberAge <= 5 Then _nCount0_5 += 1
                    If nMemberAge <= 18 Then _nCount0_18 += 1
                End If
            Next

            ' Example: an HOH aged 65 with members aged 1 and 4 gives elderly 1, 0_2 1, 3_5 1, 0_5
            ' 2 and 0_18 2.
            nMemberAge = Convert.ToInt32(_oHOH.Age)
            If _oHOH.Disabled Then _nCountDisabled += 1
            If _oHOH.Veteran Then _nCountVeterans += 1
            If nMemberAge >= 60 Then _nCountElderly += 1
            If nMemberAge <= 2 Then _nCount0_2 += 1
            If nMemberAge >= 3 AndAlso nMemberAge <= 5 Then _nCount3_5 += 1
            If nMemberAge <= 5 Then _nCount0_5 += 1
            If nMemberAge <= 18 Then _nCount0_18 += 1

        Finally
            oMember = Nothing
        End Try

        ' Skipped if counting throws, in which case the counts may be left partly reset.
        MarkDirty()

        Matrix.RecalcMatrix(False)

    End Sub
    Public Sub SaveEAPApp()
        Dim bOnline As Boolean
        Dim bDupApp As Boolean
        Dim bNotOnline As Boolean
        Dim baAppFile As Byte()
        Dim baResult As Byte() = Nothing
        Dim dtBrokenRules As DataTable = Nothing
        Dim BRICON As MessageBoxIcon

        Dim ds As DataSet = Nothing

        Dim gFileName As Guid

        Dim sBRTitle As String = ""
        Dim sBRDescriptions As String = ""

        BRICON = MessageBoxIcon.Information

        If _bIsOnline AndAlso Not (oUser.ForceOffLine) Then
            bOnline = True
        Else
            bOnline = False
        End If

        Dim bMatrixPointsBenRegTakenOfflineError As Boolean = False
        Dim bValStr As String = ""

        ' Any open stream is released, as Delete does, before local files are written or deleted
        ' below.
        If Not _oStream Is Nothing Then _oStream.Close() : _oStream = Nothing

        ' Removed so the fresh copy added below does not clash with the table name left from the
        ' previous save.
        If Not oMyDataSet.Tables("BrokenRules") Is Nothing Then

            oMyDataSet.Tables.Remove("BrokenRules")

        End If

        ' A DataTable can belong to only one DataSet, so the matrix table is detached from its own
        ' set before it is renamed and added here.
        If Not oMyDataSet.Tables.Contains("CurrentMatrix") Then

            Dim dtCurrentMatrix As DataTable = Matrix.ObjectData

            If Not dtCurrentMatrix.DataSet Is Nothing Then

                dtCurrentMatrix.DataSet.Tables.Remove(dtCurrentMatrix)

            End If

            dtCurrentMatrix.TableName = "CurrentMatrix"

            oMyDataSet.Tables.Add(dtCurrentMatrix)

        End If

        Try

            ' A copy is added, so oBrokenRules keeps its own rows whatever happens to the saved
            ' table.
            dtBrokenRules = oBrokenRules.Copy
            dtBrokenRules.TableName = "BrokenRules"

            oMyDataSet.Tables.Add(dtBrokenRules)

            ' Compressed once, before the online check, so the server and the local file receive
            ' the same bytes, including the CurrentMatrix and BrokenRules tables.
            baAppFile = Normetra.Utils.Compression.CompressDataSet(oMyDataSet, XmlWriteMode.WriteSchema)

            If bOnline Then

                ' Any text collected here blocks the server call; only an empty description lets
                ' the save go ahead.
                If HasNonUploadableBrokenRules Then
                    sBRDescriptions = sBRDescriptions _
                        & vbCrLf _
                        & "ERROR: This application has errors that prevent it from being saved.  " _
                        & "Please correct these errors and then save the application.  " _
                        & "The errors are described in detail in the at the bottom of the application screen." _
                        & vbCrLf
                End If

                If HasNonAcknowledgedUploadableBrokenRules Then
                    sBRDescriptions = sBRDescriptions _
                        & vbCrLf _
                        & "WARNING: This application has unacknowledged warnings that prevent it from being saved.  " _
                        & "Please acknowledge these warnings and then save the application.  " _
                        & "The warnings are described in detail in the at the bottom of the application screen, " _
                        & "checking the checkbox of the warning will acknowledge the warning." _
                        & vbCrLf
                End If

                If sBRDescriptions.Length = 0 Then

                    Try

                        ' The application is sent first and the FD tables only after it succeeds.
                        ' An IsNotOnlineException from any of these calls, even after the
                        ' application itself was sent, moves control to the local save below.
                        baResult = RIAAWServiceProxy.SaveApplication(baAppFile)

                        For Each vTable As DataTable In _FDMatrixAssessmentDataset.Tables
                            FDservice.SaveFDMatrixAssessment(vTable)
                        Next

                        For Each vTable As DataTable In _FDActionPlanGoalsDataSet.Tables
                            FDservice.UpdateActionPlanGoals(vTable)
                        Next

                        For Each vTable As DataTable In _FDActionPlanNotesDataSet.Tables
                            FDservice.UpdateActionPlanNotes(vTable)
                        Next


                    Catch ex As IsNotOnlineException

                        bNotOnline = True

                    Catch ex As Exception

                        ' Server failures are told apart only by these substrings in the message.
                        If ex.Message.IndexOf("Instantiating") <> -1 Then

                            Throw New ApplicationException("Unable to save application, please try again.")

                        ElseIf ex.Message.IndexOf("Concurrency_c") <> -1 Then

                            Throw New ConcurrencyException(False)

                        ElseIf ex.Message.IndexOf("Concurrency_d") <> -1 Then

                            Throw New ConcurrencyException(True)

                        Else

                            Throw ex

                        End If

                    End Try
                    If Not bNotOnline Then

                        ds = Normetra.Utils.Compression.DecompressDataSet(baResult)

                        ' A reply of more than one table is the saved application; a single table
                        ' is the server's broken rules for it.
                        If ds.Tables.Count > 1 Then

                            _bIsNew = False

                            _bEditMode = False

                            Claims.Clear()
                            Referrals.Clear()
                            Actions.Clear()

                            LoadExisting(baResult)

                            oBrokenRules.Rows.Clear()

                            ' With this flag set, the background ValidateAll marks every rule it
                            ' finds as acknowledged and then clears the flag. Rules raised right
                            ' after a successful save therefore don't block the next save.
                            AcknowledgeAllBrokenRules = True

                            StartValidation()

                            sBRDescriptions = "This application was successfully saved to the central server."
                            sBRTitle = "Save Complete"
                            BRICON = MessageBoxIcon.Asterisk
                            bDupApp = False

                            If _bIsSavedLocal Then

                                ' After a server save the local copies are removed and the names
                                ' cleared, so a later offline save creates new files.
                                File.Delete(_sFileName)
                                File.Delete(_FDFileName)
                                _sFileName = String.Empty
                                _FDFileName = String.Empty

                            End If

                            _bNeedsToSave = False

                        Else

                            ' The server's rules replace the local ones, and the first
                            ' non-uploadable rule throws at once with its own description.
                            oBrokenRules = Normetra.Utils.Compression.DecompressDataTable(baResult, String.Empty)

                            sBRDescriptions = "Additional problems were found when attempting to save the application to the central server.  Resolve these problems and resave the application."

                            For Each erow As Object In oBrokenRules.Rows

                                If Not erow("IsUploadable") Then

                                    sBRDescriptions = erow("Status") & ": " _
                                        & "This application has errors that prevent it from being saved.  " _
                                        & vbCrLf _
                                        & vbLf _
                                        & "~> " & erow("RuleDesc") _
                                        & vbCrLf _
                                        & vbLf _
                                        & "Please correct these errors and then save the application.  " _
                                        & vbCrLf _
                                        & "The errors are described in detail at the bottom of the application screen." _
                                        & vbCrLf
                                    sBRTitle = "Unable to Save"
                                    BRICON = MessageBoxIcon.Error
                                    bDupApp = True

                                    Throw New RIAAInformationException(sBRDescriptions, _
                                        sBRTitle, BRICON, True)

                                End If

                            Next

                            sBRTitle = "Unable to Save"
                            BRICON = MessageBoxIcon.Error
                            bDupApp = True

                            For Each dRow As DataRow In oBrokenRules.Rows

                                ' Matched on the exact rule text, so a change of wording on the
                                ' server stops this extra detail from being built.
                                If dRow.Item("RuleDesc") = "Matrix Points/EAP Regular Benefit don't match." Then

                                    bMatrixPointsBenRegTakenOfflineError = True
                                    bValStr = CType(dRow.Item("LongDesc"), String)

                                End If

                            Next
                            If bMatrixPointsBenRegTakenOfflineError Then

                                Try

                                    bValStr &= vbCrLf & vbCrLf & "The client calculated the following: " & vbCrLf _
                                        & "Matrix Points: " & MatrixPoints.ToString() & vbCrLf _
                                        & "EAP Regular Benefit: $" & BenefitRegular.ToString() & vbCrLf _
                                        & vbCrLf _
                                        & "Application info:" & vbCrLf _
                                        & "Agency: " & oUser.ActAsAgencyKey.ToString() & " ~ " & oUser.ActAsAgencyName & vbCrLf _
                                        & "HOH Name: " & HOH.FullName & vbCrLf _
                                        & "Application Number: " & HOH.ApplicationKey & vbCrLf _
                                        & "Annual Income: $" & AnnualIncome.ToString() & vbCrLf _
                                        & "Family Poverty Amount: $" & _nLastPovertyPerFamilyAmount.ToString() & vbCrLf _
                                        & "Family Poverty Amount: $" & _nLastPovertyPerPersonAmount.ToString()

                                    ' Thrown and caught at once, so the save goes on to its error
                                    ' message; constructing the exception is all this block does.
                                    Throw New RIAALogInfoException("Matrix Points/EAP Regular Benefit don't match.", _
                                                                   bValStr)

                                Catch ex As RIAALogInfoException

                                End Try

                            End If

                        End If

                    End If

                Else

                    sBRTitle = "Unable to Save"
                    BRICON = MessageBoxIcon.Error
                    bDupApp = True

                End If

            End If

            ' Reached when offline from the start or when the server call reported no connection.
            ' Only non-persistable rules stop a local save; warnings and non-uploadable errors do
            ' not.
            If Not bOnline Or bNotOnline Then

                If HasNonPersistableBrokenRules Then

                    sBRDescriptions = sBRDescriptions _
                        & vbCrLf _
                        & "ERROR: This application has errors that prevent it from being saved.  " _
                        & "Please correct these errors and then save the application.  " _
                        & "The errors are described in detail in the at the bottom of the application screen." _
                        & vbCrLf

                    sBRTitle = "Unable to Save"
                    BRICON = MessageBoxIcon.Error
                    bDupApp = True

                Else

                    gFileName = Guid.NewGuid

                    ' generate a filename for the client
                    If _sFileName = String.Empty Then
                        ' Names are set once per application, so later local saves overwrite the
                        ' same files. The folder must end with a path separator. The FD base name
                        ' has no extension, and each of the three FD files appends its own suffix,
                        ' e.g. folder & "<32 hex digits>FDMA.riaa".
                        _sFileName = _sOfflineAppsFolder & gFileName.ToString.Replace("-", "").ToUpper & ".riaa"
                        _FDFileName = _sOfflineAppsFolder & gFileName.ToString.Replace("-", "").ToUpper
                    End If

                    Normetra.Utils.FileSystem.SaveFileData(baAppFile, _sFileName)

                    baAppFile = Normetra.Utils.Compression.CompressDataSet(_FDMatrixAssessmentDataset, XmlWriteMode.WriteSchema)
                    Normetra.Utils.FileSystem.SaveFileData(baAppFile, _FDFileName & "FDMA.riaa")
                    baAppFile = Normetra.Utils.Compression.CompressDataSet(_FDActionPlanGoalsDataSet, XmlWriteMode.WriteSchema)
                    Normetra.Utils.FileSystem.SaveFileData(baAppFile, _FDFileName & "FDAPG.riaa")
                    baAppFile = Normetra.Utils.Compression.CompressDataSet(_FDActionPlanNotesDataSet, XmlWriteMode.WriteSchema)
                    Normetra.Utils.FileSystem.SaveFileData(baAppFile, _FDFileName & "FDAPN.riaa")

                    sBRDescriptions = "You are currently in an offline state. The application was saved locally on your computer. The next time you open the application with a valid internet connection you will be able to save this application to the central server."

                    sBRTitle = "Local Save Complete"
                    BRICON = MessageBoxIcon.Information
                    bDupApp = False

                    _bNeedsToSave = False

                End If

            End If

            ' Edit mode ends only after a successful save; on failure it is kept so the
            ' application can be corrected.
            If bDupApp = False Then

                _bEditMode = False

            End If

            MarkDirty()

            ' Every path that gets this far ends by throwing, even after a successful save. The
            ' exception carries the message, title and icon to show. bDupApp is True on each
            ' failure path and False only after a server or local save.
            Throw New RIAAInformationException(sBRDescriptions, _
                sBRTitle, BRICON, bDupApp)

        Finally

            baResult = Nothing
            baAppFile = Nothing

            If Not dtBrokenRules Is Nothing Then

                dtBrokenRules.Dispose()
                dtBrokenRules = Nothing

            End If

            If Not ds Is Nothing Then

                ds.Dispose()
                ds = Nothing

            End If

        End Try

    End Sub
    Sub ApplicationMarkDirty()
        MarkDirty()
    End Sub
    Public Sub GetPreviousSummerFill()

        If Not _bShouldCalcPrevSummerFill Then Exit Sub

        ' Runs on a separate thread and returns at once; the result arrives later through
        ' PreviousSummerFill and a matrix recalculation.
        Dim objThread As New System.Threading.Thread(AddressOf FinishGetPreviousSummerFill)

        objThread.Start()

    End Sub
    Public Sub FinishGetPreviousSummerFill()

        Dim sHohSSN As String
        Dim sMemberSSNs As String

        Try

            ' Applications dated before the cut-off get zero without calling the server.
            If ApplicationDate >= #11/1/2001# Then

                sHohSSN = HOH.SSN
                sMemberSSNs = Members.MemberSSNs(False)

                PreviousSummerFill = CDec(RIAAWServiceProxy.GetPreviousSummerFill(sHohSSN, sMemberSSNs, _ProgramYear))

                MarkDirty()

            Else

                PreviousSummerFill = 0

            End If

            ' Cleared only after a value is set. When offline, or on a null reference, the method
            ' exits early, the flag stays set, and the next call tries again.
            _bShouldCalcPrevSummerFill = False

            Matrix.RecalcMatrix(False)

        Catch ex As IsNotOnlineException

            Exit Sub

        Catch ex As NullReferenceException

            Exit Sub

        Finally

        End Try

    End Sub

    Private Sub ValidateAll()

        Dim row As DataRow

        ' Set for the whole run and reset in Finally even when a validator throws.
        _bValidating = True

        Try

            _oValidator.ValidateAll()

            If AcknowledgeAllBrokenRules Then

                For Each row In oBrokenRules.Rows

                    row("Acknowledged") = True

                Next

                AcknowledgeAllBrokenRules = False

            End If

        Finally

            Try

                _bValidating = False
                MarkDirty()
                ' Accepts the rows validation just wrote, so they are not left as pending dataset
                ' changes. A NullReferenceException here, such as after Dispose has cleared
                ' oMyDataSet, is swallowed.
                oMyDataSet.AcceptChanges()
                row = Nothing

            Catch ex As NullReferenceException

            Finally

            End Try

        End Try

    End Sub
    Private Sub StartValidation()

        Dim objThreadValidate As Threading.Thread

        ' Background runs happen only when allowed; ReValidate calls ValidateAll directly on the
        ' caller's thread and skips this gate.
        If Not _bOkToValidate Then Exit Sub

        objThreadValidate = New System.Threading.Thread(AddressOf ValidateAll)

        objThreadValidate.Start()

    End Sub

#End Region

    Public Sub Close()

        If Not _oStream Is Nothing Then _oStream.Close() : _oStream = Nothing

    End Sub

    Public Sub DeleteChecks()
        ' Checks run in order and throw on the first that fails; returning normally means the
        ' delete may go ahead. The And operators evaluate both sides every time.
        If _bIsNew Then

            Throw New RIAAInformationException("Unable to Delete:  The application has not been saved to the cental server.", _
                "RIAA", MessageBoxIcon.Error, False)

        ElseIf Not _bCanCIDelete And HasCentralApp Then

            Throw New RIAAInformationException("Unable to Delete: This application has Central Intake information.  " _
                & "You do not have rights to delete Central Intake applications.", _
                "RIAA", MessageBoxIcon.Error, False)

        ElseIf Not _bCanEAPDelete And HasEAPApp Then

            Throw New RIAAInformationException("Unable to Delete: This application has EAP information.  " _
                & "You do not have rights to delete EAP applications.", _
                "RIAA", MessageBoxIcon.Error, False)

        ElseIf Claims.HasClaimsOnTransmittal And Not oUser.CanDoThis(RIAAIdentity.RIAAFunctions.BatchEAPApplications) Then

            Throw New RIAAInformationException("Unable to Delete: This application has EAP Claims that are on a Transmittal.  " _
                & "You do not have rights to delete EAP applications with Claims on a Transmittal.", _
                "RIAA", MessageBoxIcon.Error, False)

        End If


    End Sub
    Public Sub Delete()

        ' Local applications only lose their files; all others are deleted on the server by key.
        If _bIsSavedLocal Then

            If Not _oStream Is Nothing Then _oStream.Close() : _oStream = Nothing

            Try
                File.Delete(_sFileName)
                File.Delete(_FDFileName)
            Catch ex As IO.FileNotFoundException

            End Try
            _sFileName = String.Empty
            _FDFileName = String.Empty

        Else

            RIAAWServiceProxy.DeleteApplication(ApplicationKey)

        End If

    End Sub
    Public Sub Dispose()

        ' Each field is checked and set to Nothing, so a second call to Dispose is harmless; the
        ' base class is disposed last.
        If Not _oAgencyCounties Is Nothing Then _oAgencyCounties.Dispose() : _oAgencyCounties = Nothing
        If Not _oFundSrc Is Nothing Then _oFundSrc.Dispose() : _oFundSrc = Nothing
        If Not _oPovGuide Is Nothing Then _oPovGuide.Dispose() : _oPovGuide = Nothing
        If Not oUsers Is Nothing Then oUsers.Dispose() : oUsers = Nothing
        If Not _oRestricedSSN Is Nothing Then _oRestricedSSN.Dispose() : _oRestricedSSN = Nothing
        If Not _oCodes Is Nothing Then _oCodes.Dispose() : _oCodes = Nothing

        ' A background validation still running after this point hits the NullReferenceException
        ' that ValidateAll swallows.
        If Not oMyDataSet Is Nothing Then oMyDataSet.Dispose() : oMyDataSet = Nothing

        If Not _oStream Is Nothing Then _oStream.Close() : _oStream = Nothing

        If Not _oValidator Is Nothing Then _oValidator.Dispose() : _oValidator = Nothing

        If Not _oZipCodes Is Nothing Then _oZipCodes.Dispose() : _oZipCodes = Nothing

        If Not _oMembers Is Nothing Then _oMembers.Dispose() : _oMembers = Nothing
        If Not _oMatrix Is Nothing Then _oMatrix.Dispose() : _oMatrix = Nothing
        If Not _oActions Is Nothing Then _oActions.Dispose() : _oActions = Nothing
        If Not _oNotes Is Nothing Then _oNotes.Dispose() : _oNotes = Nothing
        If Not _oReferrals Is Nothing Then _oReferrals.Dispose() : _oReferrals = Nothing
        If Not _oTrashStickers Is Nothing Then _oTrashStickers.Dispose() : _oTrashStickers = Nothing
        If Not _oClaims Is Nothing Then _oClaims.Dispose() : _oClaims = Nothing

        If Not _oPossibleAppliedAt Is Nothing Then _oPossibleAppliedAt.Dispose() : _oPossibleAppliedAt = Nothing
        If Not _oPossibleLanguages Is Nothing Then _oPossibleLanguages.Dispose() : _oPossibleLanguages = Nothing

        If Not _oPossibleReferralOptions Is Nothing Then _oPossibleReferralOptions.Dispose() : _oPossibleReferralOptions = Nothing
        If Not _oPossibleActions Is Nothing Then _oPossibleActions.Dispose() : _oPossibleActions = Nothing
        If Not _oPossibleReferralTypes Is Nothing Then _oPossibleReferralTypes.Dispose() : _oPossibleReferralTypes = Nothing
        If Not _oPossibleClaimStatus Is Nothing Then _oPossibleClaimStatus.Dispose() : _oPossibleClaimStatus = Nothing
        If Not _oPossibleClaimTypes Is Nothing Then _oPossibleClaimTypes.Dispose() : _oPossibleClaimTypes = Nothing
        If Not _oPossibleLocalFundApplicationStatusTypes Is Nothing Then _oPossibleLocalFundApplicationStatusTypes.Dispose() : _oPossibleLocalFundApplicationStatusTypes = Nothing
        If Not _oPossibleSummerFillAPplicationStatusTypes Is Nothing Then _oPossibleSummerFillAPplicationStatusTypes.Dispose() : _oPossibleSummerFillAPplicationStatusTypes = Nothing
        If Not _oPossibleSummerCoolApplicationStatusTypes Is Nothing Then _oPossibleSummerCoolApplicationStatusTypes.Dispose() : _oPossibleSummerCoolApplicationStatusTypes = Nothing

        If Not _oPossibleRelationshipTypes Is Nothing Then _oPossibleRelationshipTypes.Dispose() : _oPossibleRelationshipTypes = Nothing
        If Not _oPossibleEthnicityTypes Is Nothing Then _oPossibleEthnicityTypes.Dispose() : _oPossibleEthnicityTypes = Nothing
        If Not _oPossibleRaceTypes Is Nothing Then _oPossibleRaceTypes.Dispose() : _oPossibleRaceTypes = Nothing
        If Not _oPossibleOwnershipTypes Is Nothing Then _oPossibleOwnershipTypes.Dispose() : _oPossibleOwnershipTypes = Nothing
        If Not _oPossibleOwnerInfo Is Nothing Then _oPossibleOwnerInfo.Dispose() : _oPossibleOwnerInfo = Nothing
        If Not _oPossibleInsuranceTypes Is Nothing Then _oPossibleInsuranceTypes.Dispose() : _oPossibleInsuranceTypes = Nothing
        If Not _opossibleHeatFuelTypes Is Nothing Then _opossibleHeatFuelTypes.Dispose() : _opossibleHeatFuelTypes = Nothing
        If Not _opossiblePrimaryCoolingTypes Is Nothing Then _opossiblePrimaryCoolingTypes.Dispose() : _opossiblePrimaryCoolingTypes = Nothing
        If Not _oPossiblegenders Is Nothing Then _oPossiblegenders.Dispose() : _oPossiblegenders = Nothing
        If Not _oPossibleFamilyTypes Is Nothing Then _oPossibleFamilyTypes.Dispose() : _oPossibleFamilyTypes = Nothing
        If Not _oPossibleEdTypes Is Nothing Then _oPossibleEdTypes.Dispose() : _oPossibleEdTypes = Nothing

        If Not _oPossibleEAPApplicationStatusTypes Is Nothing Then _oPossibleEAPApplicationStatusTypes.Dispose() : _oPossibleEAPApplicationStatusTypes = Nothing
        If Not _oPossibleDwellingTypes Is Nothing Then _oPossibleDwellingTypes.Dispose() : _oPossibleDwellingTypes = Nothing
        If Not _oPossibleCIDwellingType Is Nothing Then _oPossibleCIDwellingType.Dispose() : _oPossibleCIDwellingType = Nothing
        If Not _oAgencyActions Is Nothing Then _oAgencyActions.Dispose() : _oAgencyActions = Nothing
        If Not _oPossibleDenialReasons Is Nothing Then _oPossibleDenialReasons.Dispose() : _oPossibleDenialReasons = Nothing

        MyBase.Dispose()

    End Sub

    Public Sub SaveSSNViewingInfo(ByVal UserKey As Integer, _
                                  ByVal ApplicationKey As Integer, _
                                  ByVal dteApplication As String, _
                                  ByVal HohSSN As String, _
                                  ByVal MemberSSNs As String)

        Dim baResult As Byte()
        Dim dc As DataColumn
        Dim dc2 As DataColumn
        Dim dc3 As DataColumn
        Dim dc4 As DataColumn
        Dim dc5 As DataColumn
        Dim dt As New DataTable
        Dim dr As DataRow

        dc = New DataColumn("UserKey", System.Type.GetType("System.Int32"))
        dc2 = New DataColumn("ApplicationKey", System.Type.GetType("System.Int32"))
        dc3 = New DataColumn("dteApplication", System.Type.GetType("System.DateTime"))
        dc4 = New DataColumn("HohSSN", System.Type.GetType("System.String"))
        dc5 = New DataColumn("MemberSSNs", System.Type.GetType("System.String"))

        dt.Columns.Add(dc)
        dt.Columns.Add(dc2)
        dt.Columns.Add(dc3)
        dt.Columns.Add(dc4)
        dt.Columns.Add(dc5)

        dr = dt.NewRow()

        dr("UserKey") = UserKey
        dr("ApplicationKey") = ApplicationKey
        ' The string is converted to the DateTime column on assignment, so text that does not
        ' parse throws here, before anything is sent.
        dr("dteApplication") = dteApplication
        dr("HohSSN") = HohSSN
        dr("MemberSSNs") = MemberSSNs

        dt.Rows.Add(dr)

        ' The single-row table is compressed and sent in one call.
        baResult = Normetra.Utils.Compression.CompressDataTable(dt)

        RIAAWServiceProxy.SaveSSNViewingInfo(baResult)

    End Sub

    Private Sub _oClaims_TaxAmountChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _oClaims.TaxAmountChanged
        ' Passes the claims event on with its original sender.
        RaiseEvent TaxAmountChanged(sender, e)
    End Sub
    ''' <summary>
    ''' Clears the old rules first, then validates synchronously.
    ''' </summary>
    Public Sub ReValidate()
        ClearAllBrokenRules()
        ValidateAll()
    End Sub
    Private Sub SetYearBasedData(ByVal programYear As Integer)

        SetMatrixDollarsPt(programYear)

    End Sub
    Private Sub SetMatrixDollarsPt(ByVal programYear As Integer)

        If programYear >= 2009 Then

            ' From 2009 on, the amount comes from the matrix row for that year with
            ' MatrixInternalId 1, e.g. "EAPProgramYear=2010 AND MatrixInternalId=1". If no such
            ' row exists, the (0) index throws. Earlier years use the user's value.
            MatrixAmountPer = Matrix.ObjectData.Select("EAPProgramYear=" & programYear & " AND MatrixInternalId=1")(0)("AmountPer")

        Else

            MatrixAmountPer = oUser.MatrixAmountPer

        End If

    End Sub

End Class

End Namespace
