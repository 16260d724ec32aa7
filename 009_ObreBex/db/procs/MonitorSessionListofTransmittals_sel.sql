-- The list of the transmittals of a session's applications.
SELECT ms.SessionKey, ms.SessionTitle, g.AgencyName, t.TransmittalNmbr, v.VendorName, t.dteTransmittal, t.dteFiscal, t.dtePaid,
    (SELECT SUM(c.ClaimAmount) FROM ApplicationClaims c WHERE c.TransmittalKey = t.TransmittalKey) AS TotalClaimAmount,
    st.VendorPaidOnTime
FROM MonitorSessions ms
JOIN MonitorSessionTransmittals st ON st.SessionKey = ms.SessionKey
JOIN Transmittals t ON t.TransmittalKey = st.TransmittalKey
LEFT JOIN Agency g ON g.AgencyKey = ms.AgencyKey
LEFT JOIN EAPVendor v ON v.EAPVendorKey = t.EAPVendorKey
WHERE ms.SessionKey = @SessionKey ORDER BY t.TransmittalNmbr;
