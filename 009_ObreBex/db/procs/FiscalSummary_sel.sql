-- What an agency sent to fiscal on a date: one row a transmittal and fund with its amount.
SELECT t.TransmittalKey, t.TransmittalNmbr, v.VendorName, f.FundName, SUM(c.ClaimAmount) AS TransmittalAmount
FROM Transmittals t
JOIN ApplicationClaims c ON c.TransmittalKey = t.TransmittalKey
LEFT JOIN EAPVendor v ON v.EAPVendorKey = t.EAPVendorKey
LEFT JOIN EAPFundPrograms f ON f.EAPFPKey = c.EAPFPKey
WHERE t.AgencyKey = @AgencyKey AND date(t.dteFiscal) = date(@dteFiscal)
GROUP BY t.TransmittalKey, t.TransmittalNmbr, v.VendorName, f.FundName
ORDER BY t.TransmittalNmbr, f.FundName;
