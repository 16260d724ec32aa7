-- A batch of an agency, one row a transmittal and fund: vendor, number of claims and amount.
SELECT t.BatchNmbr, t.TransmittalKey, t.TransmittalNmbr, t.dteTransmittal, v.VendorName, f.FundName,
    COUNT(c.ClaimKey) AS ClaimCount, SUM(c.ClaimAmount) AS TransmittalAmount
FROM Transmittals t
JOIN ApplicationClaims c ON c.TransmittalKey = t.TransmittalKey
LEFT JOIN EAPVendor v ON v.EAPVendorKey = t.EAPVendorKey
LEFT JOIN EAPFundPrograms f ON f.EAPFPKey = c.EAPFPKey
WHERE t.AgencyKey = @AgencyKey AND t.BatchNmbr = @BatchNmbr
  AND (@IsMoratorium IS NULL OR COALESCE(t.IsMoratorium, 0) = @IsMoratorium)
GROUP BY t.BatchNmbr, t.TransmittalKey, t.TransmittalNmbr, t.dteTransmittal, v.VendorName, f.FundName
ORDER BY t.TransmittalNmbr, f.FundName;
