-- The agency's applicants heating with a bulk fuel dealer, at the locations listed.
SELECT r.HOHName, r.HouseNmbr, r.Address1, r.City, r.State, r.ZipCode, r.LocationDesc, v.VendorName, r.HeatAccountNumber
FROM rptApplicants r
JOIN EAPVendor v ON v.EAPVendorKey = r.HeatEAPVendorKey AND v.IsBulkFuel = 1
WHERE (COALESCE(@AgencyKey, 0) <= 0 OR r.AgencyKey = @AgencyKey) AND (@LocationKeys IS NULL OR instr(',' || @LocationKeys || ',', ',' || r.LocationKey || ',') > 0)
ORDER BY r.HOHName;
