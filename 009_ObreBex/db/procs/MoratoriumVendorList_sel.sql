-- The vendors of an agency's moratorium batch (0: of all its moratorium runs) with their addresses,
-- by name or (@SortOrder 'VendorCode') by vendor code.
SELECT DISTINCT v.EAPVendorKey, v.VendorCode, v.VendorName, v.ContactName, v.Address1, v.Address2, v.City, v.State, v.ZipCode
FROM Transmittals t JOIN EAPVendor v ON v.EAPVendorKey = t.EAPVendorKey
WHERE t.AgencyKey = @AgencyKey AND COALESCE(t.IsMoratorium, 0) = 1 AND (COALESCE(@BatchNmbr, 0) = 0 OR t.BatchNmbr = @BatchNmbr)
ORDER BY CASE WHEN @SortOrder = 'VendorCode' THEN v.VendorCode ELSE v.VendorName END, v.VendorName;
