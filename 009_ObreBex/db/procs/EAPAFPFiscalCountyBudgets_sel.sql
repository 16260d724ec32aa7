-- County budgets of the fiscal rows, 0 keys leave those filters off.
SELECT b.EAPAFPFCBKey, b.EAPAFPFiscalKey, f.EAPAFPKey, f.EAPFPKey, a.AgencyKey, b.CountyKey, c.CountyName,
       b.TANFBudget, b.NonTANFBudget, f.dteStart, f.dteEnd, f.ProgramYear AS EndYear, b.IsActive
FROM EAPAFPFiscalCountyBudget b
JOIN EAPAFPFiscal f ON f.EAPAFPFiscalKey = b.EAPAFPFiscalKey
JOIN EAPAgencyFundPrograms a ON a.EAPAFPKey = f.EAPAFPKey
JOIN Counties c ON c.CountyKey = b.CountyKey
WHERE (COALESCE(@EAPAFPFCBKey, 0) = 0 OR b.EAPAFPFCBKey = @EAPAFPFCBKey)
  AND (COALESCE(@EAPAFPFiscalKey, 0) = 0 OR b.EAPAFPFiscalKey = @EAPAFPFiscalKey)
  AND (COALESCE(@EAPAFPKey, 0) = 0 OR f.EAPAFPKey = @EAPAFPKey)
  AND (COALESCE(@EAPFPKey, 0) = 0 OR f.EAPFPKey = @EAPFPKey)
  AND (@JustActive = 0 OR b.IsActive = 1);
