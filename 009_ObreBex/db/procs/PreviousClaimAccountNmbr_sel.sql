-- @PrevAccountNmbr: the heads of household of other applications of the program year with a claim on one of
-- the account numbers in @AccountNmbr (comma list; an account number may carry its premise code), '' for none.
SELECT COALESCE(group_concat(DISTINCT h.FirstName || ' ' || h.LastName), '') AS "@PrevAccountNmbr"
FROM ApplicationClaims c JOIN Application a ON a.ApplicationKey = c.ApplicationKey
JOIN ApplicationMembers h ON h.ApplicationKey = a.ApplicationKey AND h.IsHOH = 1
WHERE a.ApplicationKey <> COALESCE(@ApplicationKey, 0) AND a.ProgramYear = @ProgramYear
  AND COALESCE(c.AccountNmbr, '') <> ''
  AND (',' || @AccountNmbr || ',' LIKE '%,' || trim(c.AccountNmbr) || ',%'
       OR ',' || @AccountNmbr || ',' LIKE '%,' || trim(c.AccountNmbr) || COALESCE(c.PremiseCode, '') || ',%');
