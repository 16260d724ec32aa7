-- The program years of a fund program with their line-item links (DMS line items).
SELECT f.ProgramYear, p.ADMSProgramKey, MIN(a.ProgramLineItemKey) AS ProgramLineItemKey, f.EAPFPKey
FROM EAPAFPFiscal f
JOIN EAPAgencyFundPrograms a ON a.EAPAFPKey = f.EAPAFPKey
JOIN EAPFundPrograms p ON p.EAPFPKey = f.EAPFPKey
WHERE f.EAPFPKey = @EAPFPKey
GROUP BY f.ProgramYear, p.ADMSProgramKey, f.EAPFPKey
ORDER BY f.ProgramYear;
