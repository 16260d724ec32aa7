-- The agency's budget of a fiscal (program) year per fund program, the amount claimed and the
-- balance.
SELECT f.FundName, b.TANFBudget, b.NonTANFBudget, b.TANFBudget + b.NonTANFBudget AS TotalBudget,
    COALESCE((SELECT SUM(c.ClaimAmount) FROM ApplicationClaims c JOIN Application a ON a.ApplicationKey = c.ApplicationKey
              WHERE a.AgencyKey = p.AgencyKey AND a.ProgramYear = b.ProgramYear AND c.EAPFPKey = b.EAPFPKey), 0) AS Obligated,
    b.TANFBudget + b.NonTANFBudget
      - COALESCE((SELECT SUM(c.ClaimAmount) FROM ApplicationClaims c JOIN Application a ON a.ApplicationKey = c.ApplicationKey
                  WHERE a.AgencyKey = p.AgencyKey AND a.ProgramYear = b.ProgramYear AND c.EAPFPKey = b.EAPFPKey), 0) AS Balance
FROM EAPAFPFiscal b
JOIN EAPAgencyFundPrograms p ON p.EAPAFPKey = b.EAPAFPKey
JOIN EAPFundPrograms f ON f.EAPFPKey = b.EAPFPKey
WHERE p.AgencyKey = @AgencyKey AND b.ProgramYear = @ProgramYear
ORDER BY f.FundName;
