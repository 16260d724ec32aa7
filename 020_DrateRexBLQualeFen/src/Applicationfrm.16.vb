Imports DrateRex.DataTools.SQLDataTypeSignatureText
Imports DrateRex.BL.WelleFen.RIAADBAccessLayer
Imports DrateRex.DataTools

Partial Public Class Applicationfrm
	Inherits WelleFen.RIAAFormBase


#Region "Form Specific Code"

#Region "Building the Income Calculator"
	Private Sub BindIncomeCalculator()
		Dim ctr As Int32 = 0


		If oIncomeDetails Is Nothing Then oIncomeDetails = _oApplication.IncomeDetails

		dvIncomeDetails = oIncomeDetails.IncomeDtlList
		dvIncomeMembers = oIncomeDetails.IncomeMemberList
		dvIncomePeriods = oIncomeDetails.IncomePeriodList
		dvIncomeCodes = oIncomeDetails.IncomeCodeList

		'create the grid to hold the itemized incomes
		With Me.grdIncomeDetails
			.DataSource = dvIncomeDetails
			With .DisplayLayout.Bands(0)
				' All grid cells are read-only. Lines change only through the entry fields and
				' the Add/Done and Remove buttons.
				For ctr = 0 To .Columns.Count - 1
					.Columns(ctr).CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
				Next
			End With
		End With

		'build a combo that holds a list of members living in the home
		If Me.ugdMembers.Rows.Count = 0 Then
			With Me.cboMemberForIncome
				.DataSource = _oApplication.Members
				.DisplayMember = "FullName"
				.ValueMember = "AppMemberKey"
				.SelectedRow = Nothing
			End With
		Else
			With Me.cboMemberForIncome
				.DataSource = Me.ugdMembers.DataSource
				.DisplayMember = "FullName"
				.ValueMember = "AppMemberKey"
				.SelectedRow = Nothing
			End With
		End If

		'build a combo that holds the lookup values for the possible damage amounts
		With Me.cboTimeType
			.DataSource = dvIncomePeriods
			.DisplayMember = "FrequencyDesc"
			.ValueMember = "IncomeFrequencyTypeKey"
		End With

		With Me.cboIncomeType
			.DataSource = dvIncomeCodes
			.DisplayMember = "CodeDescription"
			.ValueMember = "CodeKey"
		End With

		Me.btnAddIncomeLine.Visible = True
		Me.btnRemoveIncomeLine.Visible = True

		MyBase.BindField(btnAddIncomeLine, "Enabled", _oApplication, "SetEditMode")
		MyBase.BindField(btnRemoveIncomeLine, "Enabled", _oApplication, "SetEditMode")


	End Sub

	Private Sub ActivateIncomeCalculatorPage()

		'bring the focus to the first line
		With grdIncomeDetails
			If .Rows.Count > 0 Then .Rows(0).Selected = True
		End With

		'set grand total values
		Me.lblGrandTotalIncome.Text = oIncomeDetails.GrandTotalIncome.ToString("C")
		Me.lblIncomePeriod.Text = "Income Period " & _oApplication.ApplicationDate.AddYears(-1).ToString("MM/dd/yyyy") & " to " & _oApplication.ApplicationDate.AddDays(-1).ToString("MM/dd/yyyy")

		'Set Starter Dates
		Me.dteStartIncomePeriod.Value = _oApplication.ApplicationDate.AddYears(-1)
		Me.dteEndIncomePeriod.Value = _oApplication.ApplicationDate.AddDays(-1)

		'Set all other starter values
		SetStarterIncomeValues()

		If Me.cboTimeType.Rows.Count > 0 Then Me.cboTimeType.Rows(0).Selected = True


	End Sub

	Private Sub SetStarterIncomeValues()
		Me.iEditIncomeDetailKey = 0
		Me.ucePaymentAmount.Value = 0D
		Me.uceTotalThisLine.Value = 0D
		Me.uneHowOften.Value = 1.0
		Me.uneTimeFrame.Value = 1.0
		Me.txtIncomeDescription.Text = ""

		Me.btnAddIncomeLine.Text = "Add to list"
		Me.btnRemoveIncomeLine.Text = "Blank"

	End Sub

	Private Sub UpdateIncomeDetailCalculation()
		Dim nDays As Int32 = 0
		Dim nDailyPayment As Decimal = 0
		Dim nRoundedPayment As Decimal = 0
		Dim nActualAmount As Decimal = 0
		Dim nTotalPayments As Decimal = 0
		Dim dStartDate As Date
		Dim dEndDate As Date
		Dim nPaymentAmount As Decimal
		Dim nHowOften As Decimal
		Dim nTimeFrame As Decimal
		Dim nTimeType As String = ""
		Dim nTypeDivision As Decimal = 1D
		Dim nRoundedTotalPayment As Decimal = 0

		If Not IsDBNull(Me.dteStartIncomePeriod.Value) Then
			If Not IsDBNull(Me.dteEndIncomePeriod.Value) Then

				'This subroutine calculates the total amount of an income amount on the screen 
				'based on the lapsed time between the start/end dates and the type of time given
				'so it is important to make sure everything is filled before letting it fly!
				dStartDate = CDate(Me.dteStartIncomePeriod.Value)
				dEndDate = CDate(Me.dteEndIncomePeriod.Value)

				nPaymentAmount = Me.ucePaymentAmount.Value
				nHowOften = CDec(Me.uneHowOften.Value)
				nTimeFrame = CDec(Me.uneTimeFrame.Value)

				nActualAmount = 0

				'first, how many days does the income period span?
				nDays = CInt(DateDiff(DateInterval.Day, dStartDate, dEndDate) + 1)

				With Me.cboTimeType
					If .SelectedRow Is Nothing Then
						nTimeType = "Blank"
					Else
						nTimeType = CStr(.SelectedRow.Cells("FrequencyName").Value)
					End If
				End With

				Select Case nTimeType

					Case "Day"
						'divide out total days by 1
						nDailyPayment = nDays
						nTypeDivision = 0

					Case "Week"
						nDailyPayment = nDays / 7
						nTypeDivision = 1

					Case "Month"

						' Months are scaled by 12/365 so a full year of 365 days gives exactly
						' 12 payments. A 366-day span gives 12.03, which the half rounding
						' below brings back to 12.
						nDailyPayment = (nDays * 12) / 365
						nTypeDivision = 0.5D

					Case "Year"

						nDailyPayment = nDays / 365
						nTypeDivision = 0.25D

					' Covers no selected frequency ("Blank") or an unknown name. The count is
					' a single payment, scaled only by How Often and Time Frame.
					Case Else
						nDailyPayment = 1
						nTypeDivision = 0

				End Select

				nDailyPayment = nDailyPayment * nHowOften
				' uneTimeFrame must not be zero, because Decimal division by zero throws
				' DivideByZeroException. Example: 2 payments every 1 week over 365 days gives
				' 52.14 * 2 / 1 = 104.29, which rounds to 104.
				nDailyPayment = nDailyPayment / nTimeFrame

				' A negative count happens when the end date is before the start date or when
				' How Often is negative. Clamping it means the line total shows 0 instead of a
				' negative amount.
				If nDailyPayment <= 0 Then nDailyPayment = 0

				' Day and the fallback case keep a fractional count with no rounding. Example:
				' Day over 365 days, once every 7, gives 52.14 payments, not 52.
				If nTypeDivision <= 0 Then
					nTotalPayments = nDailyPayment
				Else
					' Rounds the count to the nearest multiple of nTypeDivision, then to a
					' whole number away from zero. Example for Month over 200 days: 200 * 12 /
					' 365 = 6.575, / 0.5 = 13.15, rounds to 13, * 0.5 = 6.5, then 7. Year over
					' 200 days: 0.548 / 0.25 = 2.19, rounds to 2, * 0.25 = 0.5, then 1.
					nRoundedPayment = nDailyPayment / nTypeDivision
					nRoundedPayment = Math.Round(nRoundedPayment, 0)
					nRoundedPayment = nRoundedPayment * nTypeDivision
					nTotalPayments = nRoundedPayment
					nTotalPayments = Math.Round(nTotalPayments, 0, MidpointRounding.AwayFromZero)

				End If

				' Math.Round defaults to banker's rounding, so a half cent goes to the even
				' cent. Example: 52 payments of 250.00 gives 13000.00.
				nRoundedTotalPayment = Math.Round(nTotalPayments * nPaymentAmount, 2)

				'this is the variable used to send to the database object for inserts
				Me.nNumPayments = nTotalPayments

				Me.lblNumPayments.Text = nTotalPayments.ToString("#,##0.00")

				'Round to the nearest 2 digits and return to display and the hidden value to keep track of updates
				Me.uceTotalThisLine.Value = nRoundedTotalPayment
				' The hidden copy keeps the computed total. If the visible total differs from
				' it when the line is added, the line is flagged as overridden by the user.
				Me.uceActualValueHidden.Value = nRoundedTotalPayment


			End If

		End If

	End Sub

	Private Sub ucePaymentAmount_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ucePaymentAmount.Enter
		Me.ucePaymentAmount.SelectAll()

	End Sub

	Private Sub ucePaymentAmount_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ucePaymentAmount.LostFocus
		UpdateIncomeDetailCalculation()
	End Sub

	Private Sub uneHowOften_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles uneHowOften.Enter
		Me.uneHowOften.SelectAll()
	End Sub

	Private Sub uneHowOften_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles uneHowOften.Leave
		UpdateIncomeDetailCalculation()
	End Sub

	Private Sub unetimeFrame_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles uneTimeFrame.Enter
		Me.uneTimeFrame.SelectAll()
	End Sub

	Private Sub uneTimeFrame_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles uneTimeFrame.Leave
		UpdateIncomeDetailCalculation()
	End Sub

	Private Sub dteStartIncomePeriod_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles dteStartIncomePeriod.Enter
		Me.dteStartIncomePeriod.SelectAll()
	End Sub

	Private Sub dteStartIncomePeriod_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles dteStartIncomePeriod.Leave
		'look at date values first for errors
		'cannot be in the future
		'cannot be more than one year from the application date to make easier for data entry
		If Not IsDBNull(Me.dteStartIncomePeriod.Value) Then
			' Clamps the date into the window from ApplicationDate minus one year to
			' ApplicationDate minus one day. Start and end are clamped separately, so start <=
			' end is only enforced when the line is added.
			If Me.dteStartIncomePeriod.Value > _oApplication.ApplicationDate.AddDays(-1) Then Me.dteStartIncomePeriod.Value = _oApplication.ApplicationDate.AddDays(-1)
		End If

		If Not IsDBNull(Me.dteStartIncomePeriod.Value) Then
			If Me.dteStartIncomePeriod.Value < _oApplication.ApplicationDate.AddYears(-1) Then Me.dteStartIncomePeriod.Value = _oApplication.ApplicationDate.AddYears(-1)
		End If

		UpdateIncomeDetailCalculation()

	End Sub

	Private Sub dteEndIncomePeriod_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles dteEndIncomePeriod.Enter
		Me.dteEndIncomePeriod.SelectAll()
	End Sub

	Private Sub dteEndIncomePeriod_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles dteEndIncomePeriod.Leave
		'look at date values first for errors
		'cannot be in the future
		'cannot be more than one year from the application date to make easier for data entry
		If Not IsDBNull(Me.dteEndIncomePeriod.Value) Then
			If Me.dteEndIncomePeriod.Value > _oApplication.ApplicationDate.AddDays(-1) Then Me.dteEndIncomePeriod.Value = _oApplication.ApplicationDate.AddDays(-1)
		End If

		If Not IsDBNull(Me.dteEndIncomePeriod.Value) Then
			If Me.dteEndIncomePeriod.Value < _oApplication.ApplicationDate.AddYears(-1) Then Me.dteEndIncomePeriod.Value = _oApplication.ApplicationDate.AddYears(-1)
		End If

		UpdateIncomeDetailCalculation()

	End Sub

	Private Sub cboTimeType_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboTimeType.ValueChanged
		UpdateIncomeDetailCalculation()
	End Sub

	Private Sub uceTotalThisLine_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles uceTotalThisLine.Enter
		Me.uceTotalThisLine.SelectAll()
	End Sub

	Private Sub SynchIncomeTopWithSelectedRow()
		Dim nEditIncomeKey As Int32 = 0
		Dim drIncomeLine As DataRow = Nothing

		With Me.grdIncomeDetails
			If .ActiveRow Is Nothing Then Exit Sub

			' A row with IncomeTypeCK 0 is treated as blank. It resets the entry fields
			' instead of loading them.
			If .ActiveRow.Cells("IncomeTypeCK").Value = 0 Then
				SetStarterIncomeValues()
				Exit Sub

			End If

		End With

		nEditIncomeKey = CInt(Me.grdIncomeDetails.ActiveRow.Cells("ApplicationMemberIncomeDetailKey").Value)
		drIncomeLine = Me.oIncomeDetails.DetailRow(nEditIncomeKey)

		With drIncomeLine

			Me.iEditIncomeDetailKey = CInt(.Item("ApplicationMemberIncomeDetailKey"))
			Me.cboMemberForIncome.Value = .Item("AppMemberKey")
			Me.ucePaymentAmount.Value = CDec(.Item("IncomeAmount"))
			Me.uneHowOften.Value = .Item("PayCount")
			Me.uneTimeFrame.Value = .Item("FrequencyCount")
			Me.cboTimeType.Value = .Item("IncomeFrequencyTypeKey")
			Me.dteStartIncomePeriod.Value = IIf(IsDBNull(.Item("StartDate")), FormatDateTime(Now(), DateFormat.ShortDate).ToString, .Item("StartDate"))
			Me.dteEndIncomePeriod.Value = IIf(IsDBNull(.Item("EndDate")), FormatDateTime(Now(), DateFormat.ShortDate).ToString, .Item("EndDate"))
			Me.cboIncomeType.Value = .Item("IncomeTypeCK")
			Me.txtIncomeDescription.Text = CStr(.Item("IncomeDesc"))

			'now calculate what the total means for this line
			UpdateIncomeDetailCalculation()

			'If the user has re-set the line total, populate it for them to adjust
			If CBool(.Item("LineTotalWasOverridden")) = True Then
				Me.uceTotalThisLine.Value = CDec(.Item("IncomeLineTotal"))
			End If


		End With

		' These captions show that the entry fields now edit an existing line.
		' SetStarterIncomeValues switches them back to add mode.
		Me.btnAddIncomeLine.Text = "Done"
		Me.btnRemoveIncomeLine.Text = "Remove"

	End Sub

	Private Sub grdIncomeDetails_AfterSelectChange(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.AfterSelectChangeEventArgs) Handles grdIncomeDetails.AfterSelectChange
		SynchIncomeTopWithSelectedRow()
	End Sub

	Private Sub grdIncomeDetails_AfterRowActivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdIncomeDetails.AfterRowActivate
		SynchIncomeTopWithSelectedRow()
	End Sub

	Private Sub btnAddIncomeLine_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAddIncomeLine.Click
		Dim bIsNowOverridden As Boolean = False

		If Me.cboMemberForIncome.Value = Nothing Then
			MessageBox.Show("Please select a member first before adding an income.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
			Exit Sub
		End If

		If Me.cboIncomeType.Value = Nothing Then
			MessageBox.Show("Please select an income type first before adding an income.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
			Exit Sub
		End If


		'This is a must since we altered the UI earlier to gray-out a column so we know if we should consider the calculation to adopt the user's override or go with ours.
		If Me.uceTotalThisLine.Value <> Me.uceActualValueHidden.Value Then bIsNowOverridden = True

		'has to be date value both or cannot update
		'ended cannot be less than started
		If IsDBNull(Me.dteStartIncomePeriod.Value) Then
			MessageBox.Show("The Start and End Date must both be set.", "Check Dates", MessageBoxButtons.OK)
			Exit Sub
		End If

		If IsDBNull(Me.dteEndIncomePeriod.Value) Then
			MessageBox.Show("The Start and End Date must both be set.", "Check Dates", MessageBoxButtons.OK)
			Exit Sub
		End If

		If Me.dteEndIncomePeriod.Value < Me.dteStartIncomePeriod.Value Then
			MessageBox.Show("The End-Date is earlier than the Start-Date", "Check Dates", MessageBoxButtons.OK)
			Exit Sub
		End If

		' A key of 0 means no grid line is being edited, so a new row is saved. Any other key
		' updates that existing row.
		If Me.iEditIncomeDetailKey = Nothing Then
			Me.oIncomeDetails.SaveNewDetailRow(Me.cboMemberForIncome.Text, _
			CStr(Me.cboIncomeType.SelectedRow.Cells("CodeName").Value), Me.txtIncomeDescription.Text, _
			Me.ucePaymentAmount.Value, CDec(Me.uneHowOften.Value), _
			CDec(Me.uneTimeFrame.Value), Me.cboTimeType.Text, CDate(Me.dteStartIncomePeriod.Value), CDate(Me.dteEndIncomePeriod.Value), _
			Me.nNumPayments, Me.uceTotalThisLine.Value, CInt(Me.cboMemberForIncome.Value), CInt(Me.cboIncomeType.Value), CInt(Me.cboTimeType.Value), bIsNowOverridden)

		Else
			Dim dr As DataRow = Me.oIncomeDetails.DetailRow(Me.iEditIncomeDetailKey)
			Dim iWasMemberAppMemberKey As Int32 = -1

			'Adjust the member IncomeTotal for the new member
			If dr("AppMemberKey") <> Me.cboMemberForIncome.Value Then iWasMemberAppMemberKey = CInt(dr("AppMemberKey"))

			Me.oIncomeDetails.UpdateDetailRow(Me.iEditIncomeDetailKey, Me.cboMemberForIncome.Text, _
			CStr(Me.cboIncomeType.SelectedRow.Cells("CodeName").Value), Me.txtIncomeDescription.Text, _
			Me.ucePaymentAmount.Value, CDec(Me.uneHowOften.Value), _
			CDec(Me.uneTimeFrame.Value), Me.cboTimeType.Text, CDate(Me.dteStartIncomePeriod.Value), CDate(Me.dteEndIncomePeriod.Value), _
			Me.nNumPayments, Me.uceTotalThisLine.Value, CInt(Me.cboMemberForIncome.Value), CInt(Me.cboIncomeType.Value), CInt(Me.cboTimeType.Value), bIsNowOverridden)

			'One more to also fix the previous member before applying this update 
			If iWasMemberAppMemberKey > 0 Then Me.oIncomeDetails.UpdateMemberTotalIncome(iWasMemberAppMemberKey)

		End If

		'clear the grid selection
		Me.grdIncomeDetails.Selected.Rows.Clear()

		'now that the database is updated, update the main members table totals
		Me.oIncomeDetails.UpdateMemberTotalIncome(CInt(Me.cboMemberForIncome.Value))

		'reset the screen 
		Me.lblGrandTotalIncome.Text = oIncomeDetails.GrandTotalIncome.ToString("C")
		SetStarterIncomeValues()
		Me.cboMemberForIncome.Focus()

		Me.BindMembers()

	End Sub

	Private Sub btnRemoveIncomeLine_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRemoveIncomeLine.Click
		Dim rc As New DialogResult

		' With no line being edited, Remove only clears the entry fields.
		If Me.iEditIncomeDetailKey = Nothing Then
			SetStarterIncomeValues()
		Else
			'give the user a chance to abort, because once the line is gone, it is gone!
			rc = MessageBox.Show("Are you sure you want to remove the highlighted Income-Detail entry?", "Confirm Removal", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
			If rc = Windows.Forms.DialogResult.Yes Then
				'remove the record from the dataset
				Me.oIncomeDetails.RemoveDetailRow(Me.iEditIncomeDetailKey)
			End If
		End If

		'clear the grid selection
		Me.grdIncomeDetails.Selected.Rows.Clear()

		'now that the database is updated, update the main members table totals
		Me.oIncomeDetails.UpdateMemberTotalIncome(CInt(Me.cboMemberForIncome.Value))

		'reset the screen 
		Me.lblGrandTotalIncome.Text = oIncomeDetails.GrandTotalIncome.ToString("C")
		SetStarterIncomeValues()
		Me.cboMemberForIncome.Focus()

		Me.BindMembers()

	End Sub


#End Region


#Region "Claims Control"
	Protected Sub BindClaimMembersOver18()
		Me.ddClaimHHMember.DataSource = Me._oApplication.Members.MembersOver18
		Me.ddClaimHHMember.DisplayMember = "FullName"
		Me.ddClaimHHMember.ValueMember = "AppMemberKey"
		Me.ddClaimHHMember.DataBind()

		' Any existing "value" binding is removed first, because adding a second binding for
		' the same property throws. This lets the method be called again, as
		' ClearInvalidClaimMembers does.
		If Not Me.ddClaimHHMember.DataBindings.Item("value") Is Nothing Then Me.ddClaimHHMember.DataBindings.Remove(Me.ddClaimHHMember.DataBindings.Item("value"))
		MyBase.BindField(Me.ddClaimHHMember, "value", Me._oApplication.Claims, "BillToAppMemberKey")

	End Sub

	Protected Sub ClearInvalidClaimMembers()
		'This routine is to make sure that if a user has configured a billing member out of the household
		'they must rectify that before allowing save.
		Dim membersOver18 As List(Of BL.App.Members.MemberOver18)
		Dim nNewBillingAppMemberKey As Int32
		membersOver18 = Me._oApplication.Members.MembersOver18
		'loop thru the claims list
		For Each clm As BL.App.Claim In Me._oApplication.Claims
			' 0 means no billing member. Any claim whose bill-to member is not in the over-18
			' list is reset to it.
			nNewBillingAppMemberKey = 0
			'loop thru the members over 18 to see if the 18 member that is living in the house is still over 18. 
			'Test to see if 18+ list  has this appmemberKey in it before restoring it
			For Each MemberOver18 As BL.App.Members.MemberOver18 In membersOver18
				If MemberOver18.AppMemberKey = clm.BillToAppMemberKey Then
					nNewBillingAppMemberKey = MemberOver18.AppMemberKey
					Exit For
				End If
			Next 'member
			clm.BillToAppMemberKey = nNewBillingAppMemberKey
		Next 'claim
		' Rebinds so the combo lists the current over-18 members and shows the reset keys.
		Me.BindClaimMembersOver18()
	End Sub

	Private Sub ddClaimHHMember_PropertyChanged(ByVal sender As System.Object, ByVal e As Infragistics.Win.PropertyChangedEventArgs) Handles ddClaimHHMember.PropertyChanged

		' Only for landlord claims: this copies the billing names from the active claim row.
		' It runs on every property change of the combo.
		If ((Me.chkIsLandlord.Checked = True) AndAlso (Not Me.grdClaims.ActiveRow Is Nothing)) Then
			Me.txtBillingLastName.Text = CStr(Me.grdClaims.ActiveRow.Cells.Item("BillToLastName").Value)
			Me.txtBillingFirstName.Text = CStr(Me.grdClaims.ActiveRow.Cells.Item("BillToFirstName").Value)
		End If

	End Sub

#End Region

#Region "Utility Information"
	Private Sub BindUtilityProviders()
		'only make active the vendors that are currently active!
		'load all vendors that are active and are managed by EVDELIN
		_oVendors.LoadExisting(True, -1, -1, False, False)

		Dim dtVendors As DataTable = Me._oVendors.ObjectData

		With dtVendors

			' A blank row with key -1 goes at the top so either utility can be left
			' unselected. Both filters below keep this row.
			Dim newRow As DataRow = .NewRow()
			newRow("EAPVendorKey") = "-1"
			newRow("VendorName") = " "
			.Rows.InsertAt(newRow, 0)

			Dim dvElectricHeat As New DataView
			Dim dvElectricOnly As New DataView

			dvElectricHeat.Table = dtVendors
			dvElectricHeat.RowFilter = "EAPVendorKey = -1 OR IsActive = True"

			dvElectricOnly.Table = dtVendors
			' In a RowFilter, AND binds tighter than OR. This reads as -1 OR (active AND
			' electric), while the heating list shows every active vendor.
			dvElectricOnly.RowFilter = "EAPVendorKey = -1 OR IsActive = True AND IsElectric = True"

			Me.BindField(Me.cboHeatingUtility, "enabled", _oApplication, "IsEAPEnabled")
			Me.BindField(Me.txtHeatingAccountNumber, "readonly", _oApplication, "IsEAPReadOnly")

			Me.BindField(Me.cboElectricUtility, "enabled", _oApplication, "IsEAPEnabled")
			Me.BindField(Me.txtElectricAccountNumber, "readonly", _oApplication, "IsEAPReadOnly")

			Me.cboHeatingUtility.DataSource = dvElectricHeat
			Me.cboHeatingUtility.ValueMember = "EAPVendorKey"
			Me.cboHeatingUtility.DisplayMember = "VendorName"
			Me.cboHeatingUtility.DataBind()

			Me.cboElectricUtility.DataSource = dvElectricOnly
			Me.cboElectricUtility.ValueMember = "EAPVendorKey"
			Me.cboElectricUtility.DisplayMember = "VendorName"
			Me.cboElectricUtility.DataBind()


			' The Value bindings come after DataBind so the bound vendor key has a list row to
			' match.
			Me.BindField(Me.cboElectricUtility, "Value", _oApplication, "ElectricEAPVendorKey")
			Me.BindField(Me.txtElectricAccountNumber, "Text", _oApplication, "ElectricAccountNumber")

			Me.BindField(Me.cboHeatingUtility, "Value", _oApplication, "HeatEAPVendorKey")
			Me.BindField(Me.txtHeatingAccountNumber, "Text", _oApplication, "HeatAccountNumber")

			Me.BindField(HeatSourceInstallationYearTxt, "Text", _oApplication, "HeatSourceInstallationyear")
			Me.BindField(WaterHeaterInstallationYearTxt, "Text", _oApplication, "WaterHeaterInstallationYear")

			Me.BindField(Me.txtTotalAnnualUtilityCost, "Value", _oApplication, "TotalAnnualUtilityCost")
			Me.BindField(Me.txtAverageUnitRate, "Value", _oApplication, "AverageUnitRate")
			Me.BindField(Me.txtAnnualUnitUsage, "Value", _oApplication, "AnnualUnitUsage")
			Me.BindField(Me.BudgetBillingCbo, "Value", _oApplication, "BudgetBilling")

			Me.uCboEVDenialReason.DataSource = _oApplication.PossibleDenialReasons
			Me.uCboEVDenialReason.ValueMember = "CodeKey"
			Me.uCboEVDenialReason.DisplayMember = "CodeDescription"
			Me.uCboEVDenialReason.DataBind()
			Me.uCboHVDenialReason.DataSource = _oApplication.PossibleDenialReasons
			Me.uCboHVDenialReason.ValueMember = "CodeKey"
			Me.uCboHVDenialReason.DisplayMember = "CodeDescription"
			Me.uCboHVDenialReason.DataBind()

			Me.BindField(Me.uCboEVDenialReason, "Value", _oApplication, "EVClaimDenialKey")
			Me.BindField(Me.uCboHVDenialReason, "Value", _oApplication, "HVClaimDenialKey")

		End With
	End Sub

#End Region

#End Region

End Class
