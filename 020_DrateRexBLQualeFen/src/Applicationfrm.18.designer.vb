Partial Class Applicationfrm
    Inherits DrateRex.BL.WelleFen.RIAAFormBase

    Friend WithEvents ddClaimHHMember As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents UltraLabel8 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents IsPOAChk As System.Windows.Forms.CheckBox
    Friend WithEvents IsThirdPartyChk As System.Windows.Forms.CheckBox
    Friend WithEvents PreviousIncomeCodesLbl As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel27 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents PreviousIncomeCodesMemberLbl As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel28 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents ExceptionCodeTxt As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel25 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cboFundingSource As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents cboVendorName As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents cboTypeOfClaim As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents UltraLabel35 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents tpcUtilities As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents lblUtilities As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblAccounts As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel37 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents uCboEVDenialReason As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents UltraLabel15 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel36 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtElectricAccountNumber As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents cboElectricUtility As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents lblElectricUtility As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cboHeatingUtility As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents UltraLabel14 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel38 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents tpcFamilyDevelopment As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents btnRemoveAssessment As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnAddAssessment As Infragistics.Win.Misc.UltraButton
    Friend WithEvents grdFDAssessment As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents UltraLabel39 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents btnRemoveActionPlan As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnAddActionPlan As Infragistics.Win.Misc.UltraButton
    Friend WithEvents grdFDActionPlans As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents tcpFamilyDevelopment As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents lblFD As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents RemoveActionPlanbtn As Infragistics.Win.Misc.UltraButton
    Friend WithEvents AddActionPlanbtn As Infragistics.Win.Misc.UltraButton
    Friend WithEvents FDActionPlangrd As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents RemoveAssessmentbtn As Infragistics.Win.Misc.UltraButton
    Friend WithEvents AddAssessmentbtn As Infragistics.Win.Misc.UltraButton
    Friend WithEvents FDAssessmentgrd As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents cboMobileCarrier As System.Windows.Forms.ComboBox
End Class
