-- The applicants whose electric or heating vendor is the one given, taken in a date range and
-- program year (agency from the caller's header - none: every agency).
SELECT r.HOHName, r.Address1, r.City, r.ZipCode, r.LocationDesc, r.ApplicationDate, v.VendorName,
    CASE WHEN r.ElectricEAPVendorKey = @EAPVendorKey THEN r.ElectricAccountNumber ELSE r.HeatAccountNumber END AS AccountNumber,
    r.StatusDesc
FROM rptApplicants r
JOIN EAPVendor v ON v.EAPVendorKey = @EAPVendorKey
WHERE (r.ElectricEAPVendorKey = @EAPVendorKey OR r.HeatEAPVendorKey = @EAPVendorKey)
  AND (COALESCE(@AgencyKey, 0) <= 0 OR r.AgencyKey = @AgencyKey) AND (@StartDate IS NULL OR date(r.ApplicationDate) >= date(@StartDate)) AND (@EndDate IS NULL OR date(r.ApplicationDate) <= date(@EndDate)) AND (COALESCE(@ProgramYear, 0) <= 0 OR r.ProgramYear = @ProgramYear)
ORDER BY r.HOHName;
