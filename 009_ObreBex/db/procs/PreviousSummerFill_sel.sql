-- @Amount: the summer fill claims (claim type internal ID 49) of the program year paid to the household on
-- any application: its head of household or a member has the HOH SSN or one of @MemberSSNs (comma list).
SELECT COALESCE(SUM(c.ClaimAmount), 0) AS "@Amount"
FROM ApplicationClaims c JOIN Application a ON a.ApplicationKey = c.ApplicationKey
WHERE a.ProgramYear = @ProgramYear
  AND c.ClaimTypeCK IN (SELECT CodeKey FROM Codes WHERE InternalID = 49)
  AND EXISTS (SELECT 1 FROM ApplicationMembers m WHERE m.ApplicationKey = a.ApplicationKey
              AND (m.SSN = @HOHSSN OR ',' || COALESCE(@MemberSSNs, '') || ',' LIKE '%,' || m.SSN || ',%'));
