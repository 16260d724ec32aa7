#Region " Imports "

Imports DrateRex.BL
Imports DrateRex.BL.Security
Imports DrateRex.BL.Base
Imports DrateRex.BL.Pmt
Imports DrateRex.BL.App
Imports DrateRex.BL.AlleRix
Imports DrateRex.BL.FundSrc
Imports DrateRex.BL.Validation
Imports DrateRex.BL.DorvaTor
Imports DrateRex.BL.QualeDor
Imports RIAAReportLogic.BL
Imports Infragistics.Shared
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinToolbars
Imports Infragistics.Win.UltraWinTabControl
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinMaskedEdit
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win.UltraWinEditors.UltraWinCalc
Imports DrateRex.BL.CymeNia


#End Region

Partial Public Class Applicationfrm
    Inherits DrateRex.BL.WelleFen.RIAAFormBase

#Region " Constructors "
    ''' <summary>
    ''' Callers must read IsValidAgencyApp after construction, because the form is still built when
    ''' the application belongs to another agency.
    ''' </summary>
    Public Sub New(ByVal nApplicationKey As Integer, Optional ByRef IsValidAgencyApp As Boolean = True)
        MyClass.New()
        LoadApp(nApplicationKey)
        'Make sure the user can not enter an application from another agency through the QS list
        If _oApplication.ObjectData.Rows(0).Item("AgencyKey") <> _Agency.AgencyKey Then
            IsValidAgencyApp = False
        End If
        ' Leaves only once the application is not validating. While validation runs, both messages
        ' repeat on every pass.
        Do While IsValidAgencyApp = False
            MessageBox.Show("This application was not entered by your agency.", "Wrong Agency Application", MessageBoxButtons.OK)
            If _oApplication.Validating = True Then
                MessageBox.Show("Validation in process, unable to close the form.  Please wait a few seconds and try again.", "RIAA", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Else
                Exit Do
            End If
        Loop
    End Sub
    Private Sub LoadApp(ByVal nApplicationKey As Integer)
        Try
            _oApplication = New Application(nApplicationKey)
            ' An older application keeps its own program year. For example, agency year 5 and
            ' application year 3 give ProgramYears(3).
            _ProgramYears = New ProgramYears(Math.Min(_Agency.CurrentProgramYear, _oApplication.ProgramYear))
            SetNavigationSecurity()
            ' When both groups are visible, the central application group wins over the EAP group.
            ' Groups hidden by SetNavigationSecurity are never selected.
            If uebNavigation.Groups(1).Visible And uebNavigation.Groups(0).Visible Then
                If _oApplication.HasCentralApp Then
                    uebNavigation.Groups(1).Selected = True
                ElseIf _oApplication.HasEAPApp Then
                    uebNavigation.Groups(0).Selected = True
                End If
            ElseIf uebNavigation.Groups(1).Visible Then
                uebNavigation.Groups(1).Selected = True
            ElseIf uebNavigation.Groups(0).Visible Then
                uebNavigation.Groups(0).Selected = True
            End If

            Me.BindField(Me.chkIsDirty, "checked", _oApplication, "IsDirty")

            Dim dt As DataTable
            dt = RIAAWServiceProxy.ChkPreviousParticipationVendorSponsoredProgram(nApplicationKey)
            ' The label shows if the earlier-participation check returns any row at all.
            If dt.Rows.Count = 0 Then
                Me.PreviousCFLProgramLbl.Visible = False
            Else
                Me.PreviousCFLProgramLbl.Visible = True
            End If
            dt = Nothing

            SetCentralPropertiesVisibility()
            MatrixAssessmentDataTable = _oApplication.FamilyDevelopmentMatrix
            ActionPlanDataTable = _oApplication.FamilyDevelopmentActionPlan

        Catch ex As Exception
            ' Throw without an argument rethrows with the original stack trace.
            Throw
        End Try

    End Sub
    Public Sub New(ByVal sSSN As String, ByVal sFirstName As String, ByVal sLastName As String, ByVal DOB As Date, ByVal nProgramType As Integer, _
      Optional ByVal sMidInitial As String = "", Optional ByVal sSuffix As String = "", Optional ByVal ProgramYear As Integer = 0)
        MyClass.New()
        Try
            ' The False argument is for the first attempt. RIAAPossibleImportException means a
            ' matching earlier record may exist and should be offered for import.
            _oApplication = New Application(sSSN, sFirstName, sLastName, DOB, nProgramType, sMidInitial, sSuffix, False, ProgramYear)
            ' _ProgramYears is set here only on the path with no import exception.
            _ProgramYears = New ProgramYears(_Agency.CurrentProgramYear)
        Catch ex As DrateRex.BL.App.RIAAPossibleImportException
            Dim dtAppImport As RIAAPossibleImportException = DirectCast(ex, DrateRex.BL.App.RIAAPossibleImportException)
            'We are right in the middle of startup. If we let the form show itself, we run into problems
            Dim dtSelectedApp As Integer
            Dim bIsNotesImport As Boolean
            Dim fiiImportSelect As ImportApplicationFrm = New ImportApplicationFrm(dtAppImport.ObjectData)
            If fiiImportSelect.ShowDialog() = DialogResult.OK Then
                dtSelectedApp = fiiImportSelect.SelectedApplication
                bIsNotesImport = fiiImportSelect.ImportNotes
            End If
            ' The import dialog is shown and disposed here, before this form has finished
            ' construction.
            fiiImportSelect.Dispose()
            fiiImportSelect = Nothing
            If dtSelectedApp <> 0 Then 'This isn't a user import
                _oApplication = New Application(dtSelectedApp, bIsNotesImport, nProgramType, ProgramYear)

                ' The label reflects the vendor sponsorship of the imported source record.
                If _oApplication.VendorSponsoredProgramKey > 0 Then
                    ''IF VENDOR SPONSOR 
                    Me.PreviousCFLProgramLbl.Visible = True
                Else
                    '' If NON VENDOR SPONSOR
                    Me.PreviousCFLProgramLbl.Visible = False
                End If

                ' Cleared after the label is set, so the label still shows the source's
                ' sponsorship. The new application carries no vendor-sponsored program key.
                _oApplication.VendorSponsoredProgramKey = 0
            Else
                ' Retried with the same values, but True in place of False.
                _oApplication = New Application(sSSN, sFirstName, sLastName, DOB, nProgramType, sMidInitial, sSuffix, True, ProgramYear)
            End If
            SetNavigationSecurity()
            ' The starting group follows the program type: ProgramCK selects group 0 and
            ' CentralAppCK selects group 1.
            If nProgramType = oUser.ProgramCK Then
                uebNavigation.Groups(0).Selected = True
            ElseIf nProgramType = oUser.CentralAppCK Then
                uebNavigation.Groups(1).Selected = True
            End If
            If _oApplication IsNot Nothing Then Me.BindField(Me.chkIsDirty, "checked", _oApplication, "IsDirty")

            ' Print starts disabled for an application created through the import path.
            uebNavigation.Groups("Print").Enabled = False

            SetCentralPropertiesVisibility()
        End Try
    End Sub

    Public Sub New(ByVal FileName As String)
        MyClass.New()
        _oApplication = New Application(FileName)
        ' Same program-year rule as for an application opened by key.
        _ProgramYears = New ProgramYears(Math.Min(_Agency.CurrentProgramYear, _oApplication.ProgramYear))
        Me.BindField(Me.chkIsDirty, "checked", _oApplication, "IsDirty")
        SetCentralPropertiesVisibility()
    End Sub

#Region " Audit Processing Constructor "
    ''' <summary>
    ''' Runs the agency check first, through the key constructor.
    ''' </summary>
    Public Sub New(ByVal nApplicationKey As Integer, ByRef IsValidAgencyApp As Boolean, ByRef _AuditInfo As AuditInfo)
        MyClass.New(nApplicationKey, IsValidAgencyApp)
        ' The parameter shares the field's name, so Me. is needed to reach the field.
        Me._AuditInfo = _AuditInfo
        ' The starting findings counts are captured from the row so later counts can be compared
        ' against them. CInt fails if the cell holds DBNull.
        Me._AuditInfo.iAgencyFindingsCountOrig = CInt(Me._AuditInfo.drInfo(Me._AuditInfo.iAgencyFindingsCountCol))
        Me._AuditInfo.iStateFindingsCountOrig = CInt(Me._AuditInfo.drInfo(Me._AuditInfo.iStateFindingsCountCol))
        _showAudit = True

    End Sub

    ''' <summary>
    ''' Handles both ItemClick and Click. Errors are shown to the user and then NotWorking runs,
    ''' rather than the exception propagating.
    ''' </summary>
    Private Sub uebNavigation_ItemClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles uebNavigation.ItemClick, uebNavigation.Click
        Try
            ''CALL SUBROUTINE CHANGETAB
            ChangeTab()

        Catch ex As Exception
            Dim ex2 As RIAAException = New RIAAException(ex)
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            NotWorking()
        End Try


    End Sub
#End Region

    Private Sub grdMatrix_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles grdMatrix.InitializeLayout

        ' The arguments are descending = False and groupBy = False, so rows sort ascending by
        ' Sequence with no grouping.
        e.Layout.Bands(0).SortedColumns.Add(e.Layout.Bands(0).Columns("Sequence"), False, False)
    End Sub

#End Region
End Class
