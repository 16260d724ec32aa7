-- The agency's claims not yet sent on a transmittal, with their age in days.
SELECT r.HOHName, r.LocationDesc, v.VendorName, f.FundName, c.dteClaim,
    CAST(julianday('now') - julianday(c.dteClaim) AS INTEGER) AS DaysOutstanding, c.ClaimAmount
FROM ApplicationClaims c
JOIN rptApplicants r ON r.ApplicationKey = c.ApplicationKey
LEFT JOIN EAPVendor v ON v.EAPVendorKey = c.EAPVendorKey
LEFT JOIN EAPFundPrograms f ON f.EAPFPKey = c.EAPFPKey
WHERE r.AgencyKey = @AgencyKey AND c.TransmittalKey IS NULL
ORDER BY c.dteClaim;
