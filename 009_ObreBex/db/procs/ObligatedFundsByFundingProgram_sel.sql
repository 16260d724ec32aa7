-- The claim amounts an agency has obligated per fund program in a program year.
SELECT p.EAPFPKey, p.FundName, a.ProgramLineItemKey,
       COALESCE((SELECT SUM(c.ClaimAmount) FROM ApplicationClaims c JOIN Application ap ON ap.ApplicationKey = c.ApplicationKey
                 WHERE c.EAPFPKey = p.EAPFPKey AND ap.AgencyKey = @AgencyKey AND ap.ProgramYear = @ProgramYear), 0) AS Obligated
FROM EAPAgencyFundPrograms a
JOIN EAPFundPrograms p ON p.EAPFPKey = a.EAPFPKey
WHERE a.AgencyKey = @AgencyKey AND EXISTS (SELECT 1 FROM EAPAFPFiscal f WHERE f.EAPAFPKey = a.EAPAFPKey AND f.ProgramYear = @ProgramYear);
