-- The claims of an agency's applications made in a date range at the locations listed.
SELECT c.dteClaim, r.HOHName, r.Address1, r.ZipCode, l.LocationDesc, f.FundName, t.CodeDescription AS ClaimType,
    v.VendorName, c.AccountNmbr, c.ClaimAmount
FROM ApplicationClaims c
JOIN rptApplicants r ON r.ApplicationKey = c.ApplicationKey
LEFT JOIN AgencyLocations l ON l.AgencyLocationKey = c.LocationKey
LEFT JOIN EAPFundPrograms f ON f.EAPFPKey = c.EAPFPKey
LEFT JOIN Codes t ON t.CodeKey = c.ClaimTypeCK
LEFT JOIN EAPVendor v ON v.EAPVendorKey = c.EAPVendorKey
WHERE (COALESCE(@AgencyKey, 0) <= 0 OR r.AgencyKey = @AgencyKey) AND (@StartDate IS NULL OR date(c.dteClaim) >= date(@StartDate)) AND (@EndDate IS NULL OR date(c.dteClaim) <= date(@EndDate))
  AND (@LocationKeys IS NULL OR instr(',' || @LocationKeys || ',', ',' || c.LocationKey || ',') > 0)
ORDER BY c.dteClaim, r.HOHName;
