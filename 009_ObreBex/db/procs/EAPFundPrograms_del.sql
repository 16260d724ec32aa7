-- Removes a fund program with its budgets, claim types and agency rows.
DELETE FROM EAPAFPFiscalCountyBudget WHERE EAPAFPFiscalKey IN (SELECT EAPAFPFiscalKey FROM EAPAFPFiscal WHERE EAPFPKey = @EAPFPKey);
DELETE FROM EAPAFPFiscal WHERE EAPFPKey = @EAPFPKey;
DELETE FROM AgencyClaimTypes WHERE EFPCTKey IN (SELECT EFPCTKey FROM FundClaimTypes WHERE EAPFPKey = @EAPFPKey);
DELETE FROM FundClaimTypes WHERE EAPFPKey = @EAPFPKey;
DELETE FROM EAPAgencyFundPrograms WHERE EAPFPKey = @EAPFPKey;
DELETE FROM EAPFundPrograms WHERE EAPFPKey = @EAPFPKey;
