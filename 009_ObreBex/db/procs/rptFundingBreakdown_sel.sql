-- The agency's fund program budgets broken down by county, per program year.
SELECT b.ProgramYear, f.FundName, n.CountyName, cb.TANFBudget, cb.NonTANFBudget, cb.TANFBudget + cb.NonTANFBudget AS TotalBudget
FROM EAPAFPFiscalCountyBudget cb
JOIN EAPAFPFiscal b ON b.EAPAFPFiscalKey = cb.EAPAFPFiscalKey
JOIN EAPAgencyFundPrograms p ON p.EAPAFPKey = b.EAPAFPKey
JOIN EAPFundPrograms f ON f.EAPFPKey = b.EAPFPKey
LEFT JOIN Counties n ON n.CountyKey = cb.CountyKey
WHERE p.AgencyKey = @AgencyKey
ORDER BY b.ProgramYear, f.FundName, n.CountyName;
