-- The agency's applicants of a program year by utility provider: one row per applicant and
-- provider listed (NULL: all), of the statuses listed.
SELECT v.VendorName, r.HOHName, r.Address1, r.City, r.ZipCode, r.StatusDesc,
    CASE WHEN v.EAPVendorKey = r.ElectricEAPVendorKey THEN r.ElectricAccountNumber ELSE r.HeatAccountNumber END AS AccountNumber
FROM rptApplicants r
JOIN EAPVendor v ON v.EAPVendorKey IN (r.ElectricEAPVendorKey, r.HeatEAPVendorKey)
WHERE (COALESCE(@AgencyKey, 0) <= 0 OR r.AgencyKey = @AgencyKey) AND (COALESCE(@ProgramYear, 0) <= 0 OR r.ProgramYear = @ProgramYear)
  AND (@VendorKeys IS NULL OR instr(',' || @VendorKeys || ',', ',' || v.EAPVendorKey || ',') > 0)
  AND (@StatusKeys IS NULL OR instr(',' || @StatusKeys || ',', ',' || r.EAPApplicationStatus || ',') > 0)
ORDER BY v.VendorName, r.HOHName;
