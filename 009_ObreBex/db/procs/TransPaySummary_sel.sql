-- The agency's transmittals paid on a date, of the vendors in @VendorKeys ("1,2"; '' for all).
SELECT t.TransmittalKey, t.EAPVendorKey, v.VendorName, t.BatchNmbr, t.TransmittalNmbr, t.dteTransmittal, t.dtePaid,
    (SELECT SUM(c.ClaimAmount) FROM ApplicationClaims c WHERE c.TransmittalKey = t.TransmittalKey) AS TotalClaimAmount
FROM Transmittals t LEFT JOIN EAPVendor v ON v.EAPVendorKey = t.EAPVendorKey
WHERE t.AgencyKey = @AgencyKey AND date(t.dtePaid) = date(@dtePaid)
  AND (COALESCE(@VendorKeys, '') = '' OR instr(',' || replace(@VendorKeys, ' ', '') || ',', ',' || t.EAPVendorKey || ',') > 0)
ORDER BY v.VendorName, t.BatchNmbr, t.TransmittalNmbr;
