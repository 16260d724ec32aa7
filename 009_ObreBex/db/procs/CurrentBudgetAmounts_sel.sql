-- Budget, obligated and remaining amounts of an agency's fund programs per program year.
SELECT f.EAPAFPFiscalKey, p.EAPFPKey, p.FundName, f.ProgramYear, f.TANFBudget + f.NonTANFBudget AS BudgetAmount,
       COALESCE((SELECT SUM(c.ClaimAmount) FROM ApplicationClaims c JOIN Application ap ON ap.ApplicationKey = c.ApplicationKey
                 WHERE c.EAPFPKey = f.EAPFPKey AND ap.AgencyKey = a.AgencyKey AND ap.ProgramYear = f.ProgramYear), 0) AS ObligatedAmount,
       f.TANFBudget + f.NonTANFBudget - COALESCE((SELECT SUM(c.ClaimAmount) FROM ApplicationClaims c JOIN Application ap
                 ON ap.ApplicationKey = c.ApplicationKey WHERE c.EAPFPKey = f.EAPFPKey AND ap.AgencyKey = a.AgencyKey
                 AND ap.ProgramYear = f.ProgramYear), 0) AS RemainingAmount
FROM EAPAFPFiscal f
JOIN EAPAgencyFundPrograms a ON a.EAPAFPKey = f.EAPAFPKey
JOIN EAPFundPrograms p ON p.EAPFPKey = f.EAPFPKey
WHERE a.AgencyKey = @AgencyKey
ORDER BY f.ProgramYear, p.FundName;
