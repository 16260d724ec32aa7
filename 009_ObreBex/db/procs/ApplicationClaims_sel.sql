-- The claims of one application with their fund, vendor and transmittal.
SELECT c.*, f.FundName, v.VendorName, t.TransmittalNmbr
FROM ApplicationClaims c
LEFT JOIN EAPFundPrograms f ON f.EAPFPKey = c.EAPFPKey
LEFT JOIN EAPVendor v ON v.EAPVendorKey = c.EAPVendorKey
LEFT JOIN Transmittals t ON t.TransmittalKey = c.TransmittalKey
WHERE c.ApplicationKey = @ApplicationKey AND (COALESCE(@ClaimKey, 0) = 0 OR c.ClaimKey = @ClaimKey);
