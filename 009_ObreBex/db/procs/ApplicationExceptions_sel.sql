-- The exceptions recorded on applications, under the names the Application Exceptions screen shows (028).
SELECT e.ApplicationExceptionKey AS EAPApplicationExceptionKey, e.ApplicationKey, e.ExceptionCode, e.UserKey,
       u.FirstName || ' ' || u.LastName AS UserFullName, e.AgencyKey, e.ExceptionReason, e.dteException AS CreatedDate
FROM ApplicationExceptions e LEFT JOIN Users u ON u.UserKey = e.UserKey
ORDER BY e.dteException DESC;
