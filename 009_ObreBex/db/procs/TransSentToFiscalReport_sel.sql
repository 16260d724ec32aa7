-- The agency's transmittals sent to fiscal on a date, with their vendor codes and claim totals.
SELECT t.TransmittalKey, t.BatchNmbr, t.TransmittalNmbr, v.VendorCode, v.VendorName, t.dteTransmittal, t.dteFiscal,
    (SELECT SUM(c.ClaimAmount) FROM ApplicationClaims c WHERE c.TransmittalKey = t.TransmittalKey) AS TotalClaimAmount
FROM Transmittals t LEFT JOIN EAPVendor v ON v.EAPVendorKey = t.EAPVendorKey
WHERE t.AgencyKey = @AgencyKey AND date(t.dteFiscal) = date(@dteFiscal)
ORDER BY t.BatchNmbr, t.TransmittalNmbr;
