-- The agency's claims of a date range not yet paid.
SELECT r.HOHName, r.Address1, r.ZipCode, v.VendorName, f.FundName, c.dteClaim, c.ClaimAmount,
    CASE WHEN c.TransmittalKey IS NULL THEN 'Not sent' ELSE 'Sent' END AS TransmittalStatus
FROM ApplicationClaims c
JOIN rptApplicants r ON r.ApplicationKey = c.ApplicationKey
LEFT JOIN EAPVendor v ON v.EAPVendorKey = c.EAPVendorKey
LEFT JOIN EAPFundPrograms f ON f.EAPFPKey = c.EAPFPKey
WHERE (COALESCE(@AgencyKey, 0) <= 0 OR r.AgencyKey = @AgencyKey) AND c.dtePaid IS NULL AND (@StartDate IS NULL OR date(c.dteClaim) >= date(@StartDate)) AND (@EndDate IS NULL OR date(c.dteClaim) <= date(@EndDate))
ORDER BY r.HOHName, c.dteClaim;
