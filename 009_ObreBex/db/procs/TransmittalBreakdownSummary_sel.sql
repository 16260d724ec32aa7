-- A batch or one transmittal by the location that took the applications: one row a location,
-- transmittal and fund with the number of claims and their amount.
SELECT l.LocationDesc, t.BatchNmbr, t.TransmittalKey, t.TransmittalNmbr, v.VendorName, f.FundName,
    COUNT(c.ClaimKey) AS ClaimCount, SUM(c.ClaimAmount) AS ClaimAmount
FROM Transmittals t
JOIN ApplicationClaims c ON c.TransmittalKey = t.TransmittalKey
JOIN Application a ON a.ApplicationKey = c.ApplicationKey
LEFT JOIN AgencyLocations l ON l.AgencyLocationKey = a.LocationKey
LEFT JOIN EAPVendor v ON v.EAPVendorKey = t.EAPVendorKey
LEFT JOIN EAPFundPrograms f ON f.EAPFPKey = c.EAPFPKey
WHERE t.AgencyKey = @AgencyKey
  AND (COALESCE(@BatchNmbr, 0) = 0 OR t.BatchNmbr = @BatchNmbr)
  AND (COALESCE(@TransmittalNmbr, '') = '' OR t.TransmittalNmbr = @TransmittalNmbr)
GROUP BY l.LocationDesc, t.BatchNmbr, t.TransmittalKey, t.TransmittalNmbr, v.VendorName, f.FundName
ORDER BY l.LocationDesc, t.BatchNmbr, t.TransmittalNmbr, f.FundName;
