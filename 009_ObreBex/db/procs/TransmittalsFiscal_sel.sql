-- An agency's transmittals not yet sent to fiscal (@SentToFiscal 0), or sent and not yet paid (1),
-- with their claim totals, the date back from the vendor and the ADMS draw.
SELECT t.TransmittalKey, t.BatchNmbr, t.TransmittalNmbr, t.dteTransmittal, t.EAPVendorKey, v.VendorCode, v.VendorName,
    v.VendorTypeCK, (SELECT SUM(c.ClaimAmount) FROM ApplicationClaims c WHERE c.TransmittalKey = t.TransmittalKey) AS TotalClaimAmount,
    t.DateReturnedFromVendor, t.dteFiscal, t.dtePaid, t.ADMS_DrawKey,
    CASE WHEN t.ADMS_DrawKey IS NULL THEN '' ELSE 'Submitted' END AS ADMS_ClaimStepName,
    CASE WHEN t.ADMS_DrawKey IS NULL THEN 0 ELSE 1 END AS ADMS_ClaimIsRetractable
FROM Transmittals t LEFT JOIN EAPVendor v ON v.EAPVendorKey = t.EAPVendorKey
WHERE t.AgencyKey = @AgencyKey
  AND t.dtePaid IS NULL AND CASE WHEN @SentToFiscal = 1 THEN t.dteFiscal IS NOT NULL ELSE t.dteFiscal IS NULL END
ORDER BY t.BatchNmbr, t.TransmittalNmbr;
