-- The fund programs of a program year with their DMS line items.
SELECT a.EAPAFPKey, a.AgencyKey, a.EAPFPKey, p.FundName, f.ProgramYear, a.ProgramLineItemKey
FROM EAPAgencyFundPrograms a
JOIN EAPFundPrograms p ON p.EAPFPKey = a.EAPFPKey
JOIN EAPAFPFiscal f ON f.EAPAFPKey = a.EAPAFPKey
WHERE f.ProgramYear = @ProgramYear;
