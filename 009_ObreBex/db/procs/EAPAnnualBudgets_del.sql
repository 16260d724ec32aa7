-- Removes one annual budget (fiscal row) with its county budgets.
DELETE FROM EAPAFPFiscalCountyBudget WHERE EAPAFPFiscalKey = @EAPAFPFiscalKey;
DELETE FROM EAPAFPFiscal WHERE EAPAFPFiscalKey = @EAPAFPFiscalKey;
