-- Saves one annual budget (fiscal row) of a fund program; the agency's fund program row it hangs on
-- is made when the budget has none (a new budget comes with 0, NULL or the client's negative key).
INSERT INTO EAPAgencyFundPrograms (AgencyKey, EAPFPKey, dteStart, dteEnd, IsActive)
SELECT COALESCE(@AgencyKey, (SELECT AgencyKey FROM EAPFundPrograms WHERE EAPFPKey = @EAPFPKey)), @EAPFPKey, @dteStart, @dteEnd, 1
WHERE COALESCE(@EAPAFPKey, 0) <= 0;
SELECT last_insert_rowid() AS "@EAPAFPKey" WHERE changes() = 1;
UPDATE EAPAFPFiscal SET EAPAFPKey = @EAPAFPKey, EAPFPKey = @EAPFPKey, ProgramYear = @ProgramYear, EAPVendorKey = COALESCE(@EAPVendorKey, 0),
    dteStart = @dteStart, dteEnd = @dteEnd, TANFBudget = COALESCE(@BudgetAmountTANF, 0), NonTANFBudget = COALESCE(@BudgetAmountNonTANF, 0),
    MaxBenefitAmount = COALESCE(@MaxBenefitAmount, 0), IsElectric = COALESCE(@IsElectric, 0), IsHeating = COALESCE(@IsHeating, 0),
    IsActive = COALESCE(@IsActive, 1)
WHERE EAPAFPFiscalKey = @EAPAFPFiscalKey;
INSERT INTO EAPAFPFiscal (EAPAFPKey, EAPFPKey, ProgramYear, EAPVendorKey, dteStart, dteEnd, TANFBudget, NonTANFBudget,
    MaxBenefitAmount, IsElectric, IsHeating, IsActive)
SELECT @EAPAFPKey, @EAPFPKey, @ProgramYear, COALESCE(@EAPVendorKey, 0), @dteStart, @dteEnd, COALESCE(@BudgetAmountTANF, 0),
    COALESCE(@BudgetAmountNonTANF, 0), COALESCE(@MaxBenefitAmount, 0), COALESCE(@IsElectric, 0), COALESCE(@IsHeating, 0), COALESCE(@IsActive, 1)
WHERE COALESCE(@EAPAFPFiscalKey, 0) = 0 OR NOT EXISTS (SELECT 1 FROM EAPAFPFiscal WHERE EAPAFPFiscalKey = @EAPAFPFiscalKey);
