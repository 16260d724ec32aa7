-- The audit trail of the agency's claims in a date range (one application, or 0 for all).
SELECT a.dteAudit, r.HOHName, a.ClaimKey, a.AuditAction, a.ClaimAmount, s.CodeDescription AS ClaimStatus,
    u.FirstName || ' ' || u.LastName AS UserName
FROM ApplicationClaimsAudit a
JOIN rptApplicants r ON r.ApplicationKey = a.ApplicationKey
LEFT JOIN Codes s ON s.CodeKey = a.ClaimStatusCK
LEFT JOIN Users u ON u.UserKey = a.UserKey
WHERE (COALESCE(@AgencyKey, 0) <= 0 OR r.AgencyKey = @AgencyKey) AND (COALESCE(@ApplicationKey, 0) = 0 OR a.ApplicationKey = @ApplicationKey)
  AND (@StartDate IS NULL OR date(a.dteAudit) >= date(@StartDate)) AND (@EndDate IS NULL OR date(a.dteAudit) <= date(@EndDate))
ORDER BY a.dteAudit;
