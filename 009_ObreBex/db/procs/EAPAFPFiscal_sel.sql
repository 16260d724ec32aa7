-- Fiscal (annual budget) rows whose period meets @dteStart to @dteEnd, 0 keys leave those filters off.
SELECT f.EAPAFPFiscalKey, f.EAPAFPKey, f.EAPFPKey, a.AgencyKey, f.ProgramYear, f.EAPVendorKey, f.dteStart, f.dteEnd,
       f.TANFBudget AS BudgetAmountTANF, f.NonTANFBudget AS BudgetAmountNonTANF, f.MaxBenefitAmount, f.IsElectric, f.IsHeating, f.IsActive,
       f.InsertAgencyKeys, m.ADMS_DevelopmentProgramKey, pi.ADMS_PI_DevelopmentProgramKey, a.ProgramLineItemKey AS ADMS_ProgramLineItemKey,
       a.PI_ProgramLineItemKey AS ADMS_PI_ProgramLineItemKey
FROM EAPAFPFiscal f
JOIN EAPAgencyFundPrograms a ON a.EAPAFPKey = f.EAPAFPKey
LEFT JOIN MasterFundingPrograms m ON m.ProgramYear = f.ProgramYear
LEFT JOIN MasterFundingProgramPIAwards pi ON pi.MasterFundingProgramKey = m.MasterFundingProgramKey
WHERE (COALESCE(@EAPAFPFiscalKey, 0) = 0 OR f.EAPAFPFiscalKey = @EAPAFPFiscalKey)
  AND (COALESCE(@EAPAFPKey, 0) = 0 OR f.EAPAFPKey = @EAPAFPKey)
  AND (COALESCE(@EAPFPKey, 0) = 0 OR f.EAPFPKey = @EAPFPKey)
  AND (@JustActive = 0 OR f.IsActive = 1)
  AND f.dteStart <= @dteEnd AND f.dteEnd >= @dteStart;
