-- The applicants enrolled in a sponsored program of the vendors under one master vendor, taken
-- from @PullDate to @EndDate (NULL: no limit), of one agency (0: all).
SELECT r.ApplicationKey, CASE WHEN r.ElectricEAPVendorKey = v.EAPVendorKey THEN r.ElectricAccountNumber ELSE r.HeatAccountNumber END AS AccountNumber,
    r.FirstName, r.LastName, r.HouseNmbr, r.Address1, r.City, r.State, r.ZipCode, p.ProgramName, v.VendorName, r.ApplicationDate, r.AgencyName
FROM rptApplicants r
JOIN VendorSponsoredPrograms p ON p.VendorSponsoredProgramKey = r.VendorSponsoredProgramKey
JOIN EAPVendor v ON v.EAPVendorKey = p.EAPVendorKey
WHERE v.EAPVendorMasterKey = @EAPVendorMasterKey AND (COALESCE(@AgencyKey, 0) <= 0 OR r.AgencyKey = @AgencyKey)
  AND (@PullDate IS NULL OR date(r.ApplicationDate) >= date(@PullDate)) AND (@EndDate IS NULL OR date(r.ApplicationDate) <= date(@EndDate))
ORDER BY r.LastName, r.FirstName;
