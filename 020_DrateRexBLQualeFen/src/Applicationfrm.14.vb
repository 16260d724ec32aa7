Imports DrateRex.BL.WelleFen
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinEditors
Imports DrateRex.BL.RIAAReportLogic

Imports System.IO
Imports System.Drawing.Printing
Imports DrateRex.BL.RIAAUser
Imports DrateRex.BL.App
Imports DrateRex.BL.Agency
Imports DrateRex.BL.Security
Imports System.ComponentModel
Imports DrateRex.BL.ZennoLio
Imports DrateRex.BL.ClaimAcct
Imports System.Text.RegularExpressions

Partial Public Class Applicationfrm
    Inherits RIAAFormBase

#Region "Printing"

    Private Sub PrintIncomeCalc()
        Dim dtCalc As DataTable
        Dim rpt As rptIncCalc = Nothing

        Try
            Me.Working()
            oUser.ChangeAppStatus(Me, "Printing Income Calc")

            If dvIncomeDetails Is Nothing OrElse dvIncomeDetails.Table.Rows.Count = 0 Then
                'load up the income calculator
                BindIncomeCalculator()
            End If

            dtCalc = New DataTable
            ' Filtering a copy leaves the row filter of the on-screen view unchanged.
            dtCalc = dvIncomeDetails.Table.Copy

            ' Only rows with a key above zero are printed. If none remain, the user is warned
            ' and no report is built.
            dtCalc.DefaultView.RowFilter = "ApplicationMemberIncomeDetailKey > 0"

            If dtCalc.DefaultView.Count > 0 Then
                rpt = New rptIncCalc(dtCalc.DefaultView)

                rpt.HOH = CType(_oApplication.HOH, DrateRex.BL.App.Member).FullName
                ' Address2 and its comma are left out when empty, giving for example "12 Main
                ' St, Apt 4, Springfield, IL 62701".
                rpt.Address = _oApplication.Address & ", " & IIf(Me._oApplication.Address2 <> "", _oApplication.Address2 & ", ", "") & _oApplication.City & ", " & _oApplication.State & " " & _oApplication.ZipCode
                rpt.ApplicationDate = _oApplication.ApplicationDate
                rpt.Run()

                ReportViewer.ViewReport(rpt.Document)
            Else
                MessageBox.Show("Please complete the Income Calculator first.", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        Catch ex As Exception
            Throw
        Finally
            ' Finally also runs when no report was built, so rpt may still be Nothing here.
            If Not rpt Is Nothing Then
                rpt.Document.Dispose()
                rpt.Dispose()
                rpt = Nothing
            End If

            ' The navigation item is unchecked in every outcome, including errors.
            uebNavigation.CheckedItem.Checked = False
            oUser.ChangeAppStatus(Me, "")
            Me.NotWorking()
        End Try
    End Sub

    Private Sub PrintLandlordAffidavit()
        Dim ids As New DrateRex.BL.App.LandlordAffidavitData
        Dim curAdult As Integer = 0
        Dim curChild As Integer = 0

        Dim bIsLL As Boolean = False

        ' Ownership type 81, or any landlord claim, shows the warning. The affidavit prints
        ' either way.
        If _oApplication.OwnershipType = 81 Then
            bIsLL = True
        Else
            For Each clm As Claim In _oApplication.Claims
                If clm.IsLandLord Then
                    bIsLL = True
                    Exit For
                End If
            Next
        End If

        If bIsLL Then
            MessageBox.Show("Landlord affidavit or lease required and received", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If

        For Each member As Member In _oApplication.Members
            ' Members under 18 count as children, and those 18 and over as adults.
            If member.Age < 18 Then
                curChild += 1
            Else
                curAdult += 1
            End If
        Next

        Dim strAddress As String
        Dim strPhone As String

        strAddress = _oApplication.Address
        Try
            ' Each part is appended in its own Try, so a failure on one part keeps the parts
            ' already built. The line break and spaces put the city on an indented second
            ' line.
            strAddress = strAddress & Chr(13) & Chr(10) & "              " & _oApplication.City
        Catch ex As Exception

        End Try

        Try
            strAddress = strAddress & ", " & _oApplication.State
        Catch ex As Exception

        End Try


        Try
            strAddress = strAddress & " " & _oApplication.ZipCode
        Catch ex As Exception

        End Try

        Try
            ' Everything except digits and dots is stripped. "(555) 123-4567" becomes
            ' 5551234567 and prints as "(555) 123-4567". An empty value, or one with a dot,
            ' fails the conversion and the raw number is used.
            Dim iPhone As Int64 = Convert.ToInt64(Regex.Replace(_oApplication.PhoneNumber, "[^0-9.]", ""))
            strPhone = iPhone.ToString("(###) ###-####")

        Catch ex As Exception
            strPhone = _oApplication.PhoneNumber
        End Try

        ids.ApplicationInformation.AddApplicationInformationRow(CType(_oApplication.HOH, DrateRex.BL.App.Member).FullName, strAddress, strPhone, curAdult, curChild, "", "", "")

        For Each drvCode As DataRowView In _oApplication.PossibleHeatFuelTypes
            ' Every possible fuel type becomes a row, and only the application's own type is
            ' flagged True.
            ids.HeatingSources.AddHeatingSourcesRow(drvCode("CodeDescription").ToString, IIf(drvCode("CodeKey") = _oApplication.HeatFuelType, True, False))
        Next

        For Each drvCode As DataRowView In _oApplication.PossibleDwellingTypes
            ids.DwellingTypes.AddDwellingTypesRow(drvCode("CodeDescription").ToString, IIf(drvCode("CodeKey") = _oApplication.DwellingType, True, False))
        Next

        Dim _assembly As System.Reflection.Assembly
        _assembly = System.Reflection.Assembly.GetExecutingAssembly()
        Dim _textStreamReader As StreamReader
        ' This name must match the embedded resource's namespace and file name. If it does
        ' not, GetManifestResourceStream returns Nothing and the StreamReader constructor
        ' throws.
        _textStreamReader = New StreamReader(_assembly.GetManifestResourceStream("DrateRex.BL.QualeFen.LandlordAffidavit.rdlc"))
        Dim str As String
        str = _textStreamReader.ReadToEnd()


        DrateRex.BL.GardeRex.SSRS.ReportViewer.ShowReport("Landlord Affidavit", str, ids, Nothing, True)
    End Sub

    Private Sub PrintAll()
        ' A new PrinterSettings carries the default printer's name.
        Dim p As New PrinterSettings()
        Dim rpt As rptEAPApplicationLetterReport
        Dim rptIndApp As rptIndividualApplicantNotificationReport

        Working()

        Try
            rptIndApp = New rptIndividualApplicantNotificationReport(_oApplication)
            'make sure the report prints to the printer if it's not default
            rptIndApp.Document.Printer.PrinterName = p.PrinterName
            oUser.ChangeAppStatus(Me, "Printing EAP Application Notification")
            rptIndApp.Run()
            ' The first argument False prints without showing a print dialog.
            rptIndApp.Document.Print(False, True)

            rpt = New rptEAPApplicationLetterReport(_oApplication, False)
            'make sure the report prints to the printer if it's not default
            rpt.Document.Printer.PrinterName = p.PrinterName
            oUser.ChangeAppStatus(Me, "Printing EAP Application Letter Size")
            rpt.Run()
            rpt.Document.Print(False, True)

            rpt.Dispose()
            ' The second pass with True is the copy announced in the status text. The first
            ' letter is disposed before the variable is reused.
            rpt = New rptEAPApplicationLetterReport(_oApplication, True)
            'make sure the report prints to the printer if it's not default
            rpt.Document.Printer.PrinterName = p.PrinterName
            oUser.ChangeAppStatus(Me, "Printing Copy of EAP Application Letter Size")
            rpt.Run()
            rpt.Document.Print(False, True)

            ' This is declared as Object because each year's matrix is a different class, so
            ' the calls further down are late-bound.
            Dim rptEAPBenefitMatrix As Object = Nothing

            'print the benefit matrix according to the year the application was created on
            Select Case True
                Case _oApplication.ApplicationDate <= CDate("5/31/2005")
                    rptEAPBenefitMatrix = New rptEAPBenefitMatrix(_oApplication)
                Case _oApplication.ApplicationDate > CDate("5/31/2005") And _oApplication.ApplicationDate <= CDate("09/30/2005")
                    rptEAPBenefitMatrix = New rptEAPBenefitMatrix2005(_oApplication)
                Case _oApplication.ApplicationDate >= CDate("10/01/2005") And _oApplication.ApplicationDate <= CDate("5/31/2006")
                    rptEAPBenefitMatrix = New rptEAPBenefitMatrix2006(_oApplication)
                Case _oApplication.ApplicationDate >= CDate("06/01/2006") And _oApplication.ApplicationDate <= CDate("5/31/2007")
                    rptEAPBenefitMatrix = New rptEAPBenefitMatrix2007(_oApplication)
                Case _oApplication.ApplicationDate >= CDate("06/01/2007") And _oApplication.ProgramYear = 2008
                    rptEAPBenefitMatrix = New rptEAPBenefitMatrix2008(_oApplication)
                Case _oApplication.ApplicationDate >= CDate("06/01/2008") And _oApplication.ProgramYear = 2009
                    rptEAPBenefitMatrix = New rptEAPBenefitMatrix2009(_oApplication)
                Case _oApplication.ApplicationDate >= CDate("06/01/2009") And _oApplication.ProgramYear = 2010
                    rptEAPBenefitMatrix = New rptEAPBenefitMatrix2010(_oApplication)
                Case _oApplication.ApplicationDate >= CDate("06/01/2010") And _oApplication.ProgramYear = 2011
                    rptEAPBenefitMatrix = New rptEAPBenefitMatrix2011(_oApplication)
                Case _oApplication.ApplicationDate >= CDate("06/01/2011") And _oApplication.ProgramYear = 2012
                    rptEAPBenefitMatrix = New rptEAPBenefitMatrix2012(_oApplication)
                Case _oApplication.ApplicationDate >= CDate("06/01/2012") And _oApplication.ProgramYear = 2013
                    rptEAPBenefitMatrix = New rptEAPBenefitMatrix2013(_oApplication)
                Case _oApplication.ApplicationDate >= CDate("06/01/2013") And _oApplication.ProgramYear = 2014
                    rptEAPBenefitMatrix = New rptEAPBenefitMatrix2014(_oApplication)
            End Select

            oUser.ChangeAppStatus(Me, "Printing EAP Benefit Matrix")
            'make sure the report prints to the printer if it's not default
            rptEAPBenefitMatrix.Document.Printer.PrinterName = p.PrinterName
            rptEAPBenefitMatrix.Run()
            rptEAPBenefitMatrix.Document.Print(False, True)

        Catch ex As Exception
            Throw ex
        Finally
            NotWorking()
        End Try
    End Sub

#End Region


#Region "Build Contact String"
    ''' <summary>
    ''' This returns an empty string unless exactly 10 characters remain after stripping. A
    ''' 10-character value containing a dot, such as 555.123456, fails TryParse and is returned
    ''' stripped but unformatted.
    ''' </summary>
    Private Function FormatPhone(ByVal PhoneNumber As String) As String
        Dim sFormattedPhone As String
        sFormattedPhone = ""
        PhoneNumber = Regex.Replace(PhoneNumber, "[^0-9.]", "")

        If PhoneNumber.Length = 10 Then
            Dim lPhone As Long
            If Long.TryParse(PhoneNumber, lPhone) Then
                sFormattedPhone = String.Format("{0:\(###\) ###\-####}", lPhone)
            Else
                sFormattedPhone = PhoneNumber
            End If
        End If

        Return sFormattedPhone
    End Function
#End Region

    ''' <summary>
    ''' All vendor bindings are cleared first because binding the same property twice throws.
    ''' This lets the method run repeatedly from value-changed events.
    ''' </summary>
    Private Sub ReBindCboVendor()
        cboVendorName.DataBindings.Clear()
        Me.BindField(cboVendorName, "DataSource", _oApplication.Claims, "PossibleVendors")
        cboVendorName.DisplayMember = "VendorName"
        cboVendorName.ValueMember = "EAPVendorKey"
        Me.BindField(cboVendorName, "Value", _oApplication.Claims, "EAPVendorKey")
        Me.BindField(cboVendorName, "enabled", _oApplication.Claims, "EditClaimInfoEnabled")
    End Sub

    Private Sub SaveApplication()
        Dim sFund As Boolean = True
        Dim bElectric As Boolean = True
        Dim bHeat As Boolean = True

        ' The claim bindings are detached for the save and restored afterwards.
        cboTypeOfClaim.DataBindings.Clear()
        cboFundingSource.DataBindings.Clear()
        cboVendorName.DataBindings.Clear()
        ddClaimHHMember.DataBindings.Clear()

        'i don't really like how this works but if it were not done this way it would look a bit awkward either way
        If CType(_oApplication.HOH, Member).IsHOH = False Then
            MessageBox.Show("The HoH checkbox must be checked on the Members tab for applications HoH.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            Exit Sub
        End If

        Try
            Dim iHCAp As Integer = -1
            Dim strVendorKeys As String = ""

            For Each clm As Claim In _oApplication.Claims
                If strVendorKeys.IndexOf(clm.EAPVendorKey.ToString) < 0 Then
                    strVendorKeys &= clm.EAPVendorKey.ToString & "~" & clm.VendorName & "|"
                End If
            Next

            ' Fill statuses 191 and 192 need a heat vendor, and cool statuses 195 and 196 need
            ' an electric vendor. EAP statuses 160 and 310 need an electric vendor plus either
            ' a heat vendor or a heat fuel type equal to the code with internal ID 17. Every
            ' other status passes.
            Select Case _oApplication.SummerFillStatus
                Case 191, 192
                    sFund = IIf(_oApplication.HeatEAPVendorKey > 0, True, False)
                Case Else
                    sFund = True
            End Select

            Select Case _oApplication.SummerCoolStatus
                Case 195, 196
                    bElectric = IIf(_oApplication.ElectricEAPVendorKey > 0, True, False)
                Case Else
                    bElectric = True
            End Select


            Select Case _oApplication.EAPStatus
                Case 160, 310
                    ' IIf returns 1 or 0 here, which becomes True or False when assigned to
                    ' the Boolean.
                    bHeat = IIf(_oApplication.ElectricEAPVendorKey > 0 AndAlso
                                (_oApplication.HeatFuelType = _oApplication.Codes.KeyByInternalID(17) OrElse _oApplication.HeatEAPVendorKey > 0), 1, 0)
                Case Else
                    bHeat = True
            End Select


            If bHeat = False Or sFund = False Or bElectric = False Then
                MessageBox.Show("There must be a Utility Provider selected for this application.", "Error", MessageBoxButtons.OK,
                                MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                ' Exit Try skips the save but still reaches the rebinding after End Try.
                Exit Try
            End If

            _oApplication.SaveEAPApp()

        Catch exEVDELIN As RIAAInformationException
            ' Each catch rebinds the combos before rethrowing, so the bindings cleared above
            ' are restored.
            BindCombos()
            Throw exEVDELIN
        Catch exCurrency As ConcurrencyException
            BindCombos()
            Throw exCurrency
        Catch ex As Exception
            BindCombos()
            Throw ex
        End Try
        BindCombos()
        BindFundingSources()
        BindClaimMembersOver18()
    End Sub

    Private Sub ClearClaimsBinding()
        cboTypeOfClaim.DataBindings.Clear()
        cboFundingSource.DataBindings.Clear()
        cboVendorName.DataBindings.Clear()
        cboConnectStatus.DataBindings.Clear()
        chkIsLandlord.DataBindings.Clear()
        uceClaimAmount.DataBindings.Clear()
        txtClaimAccountNumber.DataBindings.Clear()
        txtPremiseCode.DataBindings.Clear()
        uneUnitCount.DataBindings.Clear()

        cmdAddClaim.DataBindings.Clear()
        cmdRemoveClaim.DataBindings.Clear()
    End Sub
    ''' <summary>
    ''' BindCombos does not clear bindings itself, so callers must clear them first, as
    ''' SaveApplication does. The vendor bindings made below are cleared and remade by
    ''' ReBindCboVendor at the end, so the ones that remain are those set in ReBindCboVendor.
    ''' </summary>
    Private Sub BindCombos()
        cboTypeOfClaim.DisplayMember = "ClaimTypeDesc"
        cboTypeOfClaim.ValueMember = "ClaimTypeCK"
        Me.BindField(cboTypeOfClaim, "Value", _oApplication.Claims, "ClaimTypeCK")
        Me.BindField(cboTypeOfClaim, "DataSource", _oApplication.Claims, "PossibleClaimTypes")

        BindFundingSources()

        Me.BindField(cboVendorName, "DataSource", _oApplication.Claims, "PossibleVendors")
        cboVendorName.DisplayMember = "VendorName"
        cboVendorName.ValueMember = "EAPVendorKey"
        Me.BindField(cboVendorName, "Value", _oApplication.Claims, "EAPVendorKey")
        Me.BindField(cboTypeOfClaim, "enabled", _oApplication.Claims, "EditClaimInfoEnabled")
        Me.BindField(cboFundingSource, "enabled", _oApplication.Claims, "EditClaimInfoEnabled")
        Me.BindField(cboVendorName, "enabled", _oApplication.Claims, "EditClaimInfoEnabled")

        cboMobileCarrier.DataSource = _oApplication.MobileCarriers
        cboMobileCarrier.DisplayMember = "CarrierName"
        cboMobileCarrier.ValueMember = "SMSCarrierKey"
        Me.BindField(cboMobileCarrier, "SelectedValue", _oApplication, "SMSCarrierKey")

        BindClaimMembersOver18()

        ReBindCboVendor()
    End Sub

#Region "Control Events"

    Private Sub cboFundingSource_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboFundingSource.ValueChanged
        ' The Value binding is removed and re-added so the claim type resyncs with the current
        ' claim.
        If Not cboTypeOfClaim.DataBindings("value") Is Nothing Then
            cboTypeOfClaim.DataBindings.Remove(cboTypeOfClaim.DataBindings("value"))
        End If

        Me.BindField(cboTypeOfClaim, "Value", _oApplication.Claims, "ClaimTypeCK")
        Dim VendorKey As Integer
        ' A vendor key of 0 means the fund has no fixed vendor, so the user picks one.
        VendorKey = _oApplication.Claims.FundPrograms.EAPVendor(cboFundingSource.Value, cboCurrentProgramYear.Value)

        If VendorKey <> 0 Then

            If cboTypeOfClaim.Items.Count > 0 Then
                ' The claim type is only unlocked while Save is visible.
                If cmdSave.Visible Then
                    cboTypeOfClaim.Enabled = True
                End If

                ' A heat-only fund sets the claim type and locks it.
                If Not _oApplication.Claims.FundPrograms.IsElectric(cboFundingSource.Value, cboCurrentProgramYear.Value) And _oApplication.Claims.FundPrograms.IsHeat(cboFundingSource.Value, cboCurrentProgramYear.Value) Then
                    If _oApplication.Claims.FundPrograms.IsElectric(cboFundingSource.Value, cboCurrentProgramYear.Value) Then
                        cboTypeOfClaim.Value = 45
                    Else
                        cboTypeOfClaim.Value = 46
                    End If
                    cboTypeOfClaim.Enabled = False
                End If

            End If

            ' Vendors are loaded on demand before the combo value is set.
            If _oVendors.Vendors Is Nothing Then _oVendors.LoadExisting(True, -1, -1, False, False)

            cboVendorName.Value = VendorKey
            cboVendorName.Enabled = False
        Else
            ' When Edit is visible the screen is read-only, so both combos stay locked.
            If Not cmdEdit.Visible Then
                cboTypeOfClaim.Enabled = True
                cboVendorName.Enabled = True
            Else
                cboTypeOfClaim.Enabled = False
                cboVendorName.Enabled = False
            End If
        End If

        grdClaims.DataSource = _oApplication.Claims
        grdClaims.DataBind()
    End Sub

    Private Sub cboFundingSource_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cboFundingSource.Validating

    End Sub


    ''' <summary>
    ''' For claim type 56 with funding source 4 and a zero amount, the amount defaults to 50
    ''' before program year 2014 and to 75 from then on.
    ''' </summary>
    Private Sub cboTypeofClaim_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboTypeOfClaim.ValueChanged
        If _oApplication.IsEAPEnabled = True And Not cboTypeOfClaim.Value Is Nothing Then
            If cboTypeOfClaim.Value = 56 And cboFundingSource.Value = 4 Then
                If uceClaimAmount.Value = 0 Then
                    If _oApplication.ProgramYear < "2014" Then
                        uceClaimAmount.Value = 50
                    Else
                        uceClaimAmount.Value = 75
                    End If
                End If
            End If
        End If
        Dim VendorKey As Integer

        'due to regional availability we need to give every user the ability to use all vendors in the dropdown
        'se we will rebind the cbovendor with all possible vendors are a workaround
        ReBindCboVendor()

        VendorKey = _oApplication.Claims.FundPrograms.EAPVendor(cboFundingSource.Value, cboCurrentProgramYear.Value)

        If VendorKey <> 0 Then
            If _oVendors.Vendors Is Nothing Then _oVendors.LoadExisting(True, -1, -1, False, False)
            cboVendorName.Value = VendorKey
            cboVendorName.Enabled = False
        Else
            cboVendorName.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' In edit mode with a vendor key above 0, the claim's account number and premise code are
    ''' joined, for example "12345" &amp; "A1" gives "12345A1". The result is stored with the
    ''' vendor on the heat or electric side of the application.
    ''' </summary>
    Protected Sub UpdateApplticationProvidersFromClaim()
        If _oApplication Is Nothing Then
            Exit Sub
        End If

        If _oApplication.SetEditMode = True AndAlso Not cboTypeOfClaim.Value Is Nothing AndAlso Not cboVendorName.Value Is Nothing AndAlso cboVendorName.Value > 0 Then
            Try
                Select Case CType(cboTypeOfClaim.Value, Integer)
                    Case 46 'Heating
                        _oApplication.HeatAccountNumber = txtClaimAccountNumber.Text & txtPremiseCode.Text
                        _oApplication.HeatEAPVendorKey = cboVendorName.Value
                        ' When the heat fuel type is 17, the electric side is made to mirror
                        ' the heat side.
                        SyncElectricProvider()
                    Case 45 'Electric
                        _oApplication.ElectricAccountNumber = txtClaimAccountNumber.Text & txtPremiseCode.Text
                        _oApplication.ElectricEAPVendorKey = cboVendorName.Value
                        SyncHeatProvider()
                    Case Else

                End Select
            Catch ex As Exception

            End Try
        End If

        Dim VendorKey As Integer

        ' A fund with a fixed vendor always overrides the vendor and locks the combo.
        VendorKey = _oApplication.Claims.FundPrograms.EAPVendor(cboFundingSource.Value, cboCurrentProgramYear.Value)

        If VendorKey <> 0 Then
            cboVendorName.Value = VendorKey
            cboVendorName.Enabled = False
        Else
            cboVendorName.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Both sync methods copy one side onto the other, and only in edit mode with heat fuel
    ''' type 17.
    ''' </summary>
    Private Sub SyncHeatProvider()
        If _oApplication.SetEditMode = True AndAlso _oApplication.HeatFuelType = 17 Then 'electric heat
            _oApplication.HeatAccountNumber = _oApplication.ElectricAccountNumber
            _oApplication.HeatEAPVendorKey = _oApplication.ElectricEAPVendorKey
        End If
    End Sub

    Private Sub SyncElectricProvider()
        If _oApplication.SetEditMode = True AndAlso _oApplication.HeatFuelType = 17 Then 'electric heat
            _oApplication.ElectricAccountNumber = _oApplication.HeatAccountNumber
            _oApplication.ElectricEAPVendorKey = _oApplication.HeatEAPVendorKey
        End If
    End Sub

    ''' <summary>
    ''' The combo is white when enabled and uses the system control color when disabled.
    ''' </summary>
    Private Sub cboCounty_EnabledChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboCounty.EnabledChanged
        If cboCounty.Enabled = True Then
            cboCounty.Appearance.BackColor = Color.White
        Else
            cboCounty.Appearance.BackColor = System.Drawing.SystemColors.Control
        End If
    End Sub
#End Region

End Class
