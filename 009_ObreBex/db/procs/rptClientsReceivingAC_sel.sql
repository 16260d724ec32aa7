-- The agency's applicants given an air conditioner (an air conditioner claim) in a date range.
SELECT r.HOHName, r.Address1, r.City, r.ZipCode, r.PhoneArea, r.PhoneNmbr, r.LocationDesc, c.dteClaim, v.VendorName, c.ClaimAmount
FROM ApplicationClaims c
JOIN rptApplicants r ON r.ApplicationKey = c.ApplicationKey
LEFT JOIN EAPVendor v ON v.EAPVendorKey = c.EAPVendorKey
WHERE (COALESCE(@AgencyKey, 0) <= 0 OR r.AgencyKey = @AgencyKey) AND c.ClaimTypeCK IN (SELECT CodeKey FROM Codes WHERE CategoryKey = 1 AND CodeName = 'AC')
  AND (@StartDate IS NULL OR date(c.dteClaim) >= date(@StartDate)) AND (@EndDate IS NULL OR date(c.dteClaim) <= date(@EndDate))
ORDER BY r.HOHName;
