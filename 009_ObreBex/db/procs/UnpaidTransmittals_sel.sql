-- The agency's transmittals not yet paid, with their claim totals.
SELECT t.TransmittalKey, t.BatchNmbr, t.TransmittalNmbr, t.dteTransmittal, t.dteFiscal, v.VendorName,
    (SELECT SUM(c.ClaimAmount) FROM ApplicationClaims c WHERE c.TransmittalKey = t.TransmittalKey) AS TotalClaimAmount
FROM Transmittals t LEFT JOIN EAPVendor v ON v.EAPVendorKey = t.EAPVendorKey
WHERE t.AgencyKey = @AgencyKey AND t.dtePaid IS NULL
ORDER BY t.BatchNmbr, t.TransmittalNmbr;
