-- The exceptions recorded on the agency's applications in a date range.
SELECT e.dteException, r.HOHName, r.LocationDesc, e.ExceptionCode, e.ExceptionReason, u.FirstName || ' ' || u.LastName AS UserName
FROM ApplicationExceptions e
JOIN rptApplicants r ON r.ApplicationKey = e.ApplicationKey
LEFT JOIN Users u ON u.UserKey = e.UserKey
WHERE (COALESCE(@AgencyKey, 0) <= 0 OR r.AgencyKey = @AgencyKey)
  AND (@StartDate IS NULL OR date(e.dteException) >= date(@StartDate)) AND (@EndDate IS NULL OR date(e.dteException) <= date(@EndDate))
ORDER BY e.dteException, r.HOHName;
