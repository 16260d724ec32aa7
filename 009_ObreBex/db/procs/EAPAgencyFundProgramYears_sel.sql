-- The program years of a fund program with their line-item links (DMS line items).
SELECT f.ProgramYear, m.ADMS_DevelopmentProgramKey AS ADMSProgramKey, MIN(a.ProgramLineItemKey) AS ProgramLineItemKey, f.EAPFPKey
FROM EAPAFPFiscal f
JOIN EAPAgencyFundPrograms a ON a.EAPAFPKey = f.EAPAFPKey
LEFT JOIN MasterFundingPrograms m ON m.ProgramYear = f.ProgramYear
WHERE f.EAPFPKey = @EAPFPKey
GROUP BY f.ProgramYear, m.ADMS_DevelopmentProgramKey, f.EAPFPKey
ORDER BY f.ProgramYear;
