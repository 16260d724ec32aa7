Imports System.Windows.Forms
Imports Infragistics.Win.Misc
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win.UltraWinToolbars
Imports Infragistics.Win.UltraWinTabControl
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinMaskedEdit
Imports Infragistics.Win.UltraWinSchedule


Partial Public Class Applicationfrm
    Inherits DrateRex.BL.WelleFen.RIAAFormBase

    Friend WithEvents _RIAAFormBase_Toolbars_Dock_Area_Bottom As Infragistics.Win.UltraWinToolbars.UltraToolbarsDockArea
    Friend WithEvents tpcAudit As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents lblAudit As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents grdAuditQuestions As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents grpAuditComplete As System.Windows.Forms.GroupBox
    Friend WithEvents lblAuditStateComplete As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblAuditAgencyComplete As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cmdAuditDebug As Infragistics.Win.Misc.UltraButton
    Friend WithEvents chkAuditAgencyComplete As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents chkAuditStateComplete As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents tpcAuditStatus As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents lblAuditStatus As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblAuditAgencyUserLabel As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblAuditStateUserLabel As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblAuditAgencyDateLabel As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblAuditStateDateLabel As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblAuditAgencyUser As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblAuditAgencyDate As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblAuditStateUser As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblAuditStateDate As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblAuditStateQuestionComment As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblAuditAgencyQuestionComment As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtAuditStateQuestionComment As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents txtAuditAgencyQuestionComment As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents ucePaymentAmount As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Friend WithEvents dteStartIncomePeriod As Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit
    Friend WithEvents lblNumPayments As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents cboIncomeType As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents cboTimeType As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents cboMemberForIncome As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents UltraLabel18 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel20 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel21 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel24 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel26 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel29 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel30 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents btnAddIncomeLine As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnRemoveIncomeLine As Infragistics.Win.Misc.UltraButton
    Friend WithEvents grdIncomeDetails As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents lblIncomeCalculatorTitle As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents uneHowOften As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel10 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents uneTimeFrame As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents dteEndIncomePeriod As Infragistics.Win.UltraWinMaskedEdit.UltraMaskedEdit
    Friend WithEvents UltraLabel11 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtIncomeDescription As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel13 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblGrandTotalIncome As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel16 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents tpcIncomeCalculator As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents lblIncomePeriod As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents uceTotalThisLine As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Friend WithEvents uceActualValueHidden As Infragistics.Win.UltraWinEditors.UltraCurrencyEditor
    Friend WithEvents lblAuditQuestAdded As Infragistics.Win.Misc.UltraLabel
End Class
