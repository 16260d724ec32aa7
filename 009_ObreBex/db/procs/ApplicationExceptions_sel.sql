-- The exceptions recorded on applications.
SELECT e.ApplicationExceptionKey, e.ApplicationKey, e.ExceptionCode, e.UserKey, u.FirstName || ' ' || u.LastName AS UserName,
       e.AgencyKey, e.ExceptionReason, e.dteException
FROM ApplicationExceptions e LEFT JOIN Users u ON u.UserKey = e.UserKey
ORDER BY e.dteException DESC;
