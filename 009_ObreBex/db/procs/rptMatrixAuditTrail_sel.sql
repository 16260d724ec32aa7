-- The matrix score changes of the agency's applications (one application, or 0 for all).
SELECT a.dteAudit, r.HOHName, a.ApplicationKey, a.MatrixPoints AS MatrixScore, a.MatrixAdder, a.BenefitRegular,
    u.FirstName || ' ' || u.LastName AS UserName
FROM ApplicationMatrixAudit a
JOIN rptApplicants r ON r.ApplicationKey = a.ApplicationKey
LEFT JOIN Users u ON u.UserKey = a.UserKey
WHERE (COALESCE(@AgencyKey, 0) <= 0 OR r.AgencyKey = @AgencyKey) AND (COALESCE(@ApplicationKey, 0) = 0 OR a.ApplicationKey = @ApplicationKey)
ORDER BY a.dteAudit;
