-- The agency's transmittals not yet paid, with their age in days.
SELECT t.TransmittalNmbr, v.VendorName, t.dteTransmittal, CAST(julianday('now') - julianday(t.dteTransmittal) AS INTEGER) AS DaysOutstanding,
    (SELECT COUNT(*) FROM ApplicationClaims c WHERE c.TransmittalKey = t.TransmittalKey) AS ClaimCount,
    (SELECT SUM(c.ClaimAmount) FROM ApplicationClaims c WHERE c.TransmittalKey = t.TransmittalKey) AS TransmittalAmount
FROM Transmittals t
LEFT JOIN EAPVendor v ON v.EAPVendorKey = t.EAPVendorKey
WHERE t.AgencyKey = @AgencyKey AND t.dtePaid IS NULL
ORDER BY t.dteTransmittal;
