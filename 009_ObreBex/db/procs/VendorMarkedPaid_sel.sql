-- The vendors of the agency's transmittals paid on a date.
SELECT DISTINCT v.EAPVendorKey, v.VendorName
FROM Transmittals t JOIN EAPVendor v ON v.EAPVendorKey = t.EAPVendorKey
WHERE t.AgencyKey = @AgencyKey AND date(t.dtePaid) = date(@dtePaid)
ORDER BY v.VendorName;
