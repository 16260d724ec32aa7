-- The validation warnings saved with one application, oldest first.
SELECT w.dteWarning, r.HOHName, w.RuleDesc
FROM ApplicationWarnings w
JOIN rptApplicants r ON r.ApplicationKey = w.ApplicationKey
WHERE w.ApplicationKey = @ApplicationKey
ORDER BY w.dteWarning;
