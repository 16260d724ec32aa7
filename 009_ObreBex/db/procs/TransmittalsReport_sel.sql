-- The claims of an agency's transmittals, one row a claim with its transmittal, vendor (and its EDI
-- codes), bill-to and head of household, fund, location and county. Filters left NULL/0/'' are off:
-- batch, transmittal key or number, paid date, vendor keys ("1,2"), unpaid only, fund, vendor,
-- moratorium or not. @SortOrder 0 sorts by bill-to name, 1 by account, 2 by county first, 3 by location first.
SELECT t.AgencyKey, t.BatchNmbr, t.TransmittalKey, t.TransmittalNmbr, t.dteTransmittal, t.dtePaid, t.dteFiscal, t.EAPVendorKey,
    v.VendorName, v.VendorCode, v.DoesElectronicTransmittals, v.FileHeaderCompanyCode, v.BatchHeaderSourceCode,
    v.BatchHeaderAgencyCode, c.ClaimKey, c.ClaimKey AS TransactionNmbr, c.ApplicationKey, c.AccountNmbr, c.PremiseCode,
    COALESCE(c.BillToFirstName, h.FirstName) AS BillToFirstName, COALESCE(c.BillToLastName, h.LastName) AS BillToLastName,
    c.IsLandLord AS IsLandlord, h.FirstName AS HOHFirstName, h.LastName AS HOHLastName, h.SSN AS HOHSSN,
    a.HouseNmbr AS HOHHouseNmbr, a.Address1 AS HOHAddress1, a.City AS HOHCity, a.ZipCode AS HOHZipCode, c.EAPFPKey, f.FundName,
    '' AS EDIFundName, c.ClaimAmount, COALESCE(c.TaxAmount, 0) AS TaxAmount, COALESCE(c.HasTaxAmount, 0) AS HasTaxAmount,
    substr(s.CodeName, 1, 1) AS ClaimStatus, substr(CAST(COALESCE(f.InternalID, 0) AS TEXT), 1, 1) AS ClaimTier,
    (SELECT COUNT(*) FROM ApplicationMembers m WHERE m.ApplicationKey = a.ApplicationKey
        AND julianday(c.dteClaim) - julianday(m.DOB) >= 60 * 365.25) AS NumElderly,
    (SELECT COUNT(*) FROM ApplicationMembers m WHERE m.ApplicationKey = a.ApplicationKey AND m.Disabled = 1) AS NumDisabled,
    c.dteClaim, a.LocationKey, l.LocationDesc, a.CountyKey, co.CountyName
FROM Transmittals t
JOIN ApplicationClaims c ON c.TransmittalKey = t.TransmittalKey
JOIN Application a ON a.ApplicationKey = c.ApplicationKey
LEFT JOIN ApplicationMembers h ON h.ApplicationKey = a.ApplicationKey AND h.IsHOH = 1
LEFT JOIN EAPVendor v ON v.EAPVendorKey = t.EAPVendorKey
LEFT JOIN EAPFundPrograms f ON f.EAPFPKey = c.EAPFPKey
LEFT JOIN Codes s ON s.CodeKey = c.ClaimStatusCK
LEFT JOIN AgencyLocations l ON l.AgencyLocationKey = a.LocationKey
LEFT JOIN Counties co ON co.CountyKey = a.CountyKey
WHERE t.AgencyKey = @AgencyKey
  AND (COALESCE(@BatchNmbr, 0) = 0 OR t.BatchNmbr = @BatchNmbr)
  AND (COALESCE(@TransmittalKey, 0) = 0 OR t.TransmittalKey = @TransmittalKey)
  AND (COALESCE(@TransmittalNmbr, '') = '' OR t.TransmittalNmbr = @TransmittalNmbr)
  AND (@dtePaid IS NULL OR date(t.dtePaid) = date(@dtePaid))
  AND (COALESCE(@VendorKeys, '') = '' OR instr(',' || replace(@VendorKeys, ' ', '') || ',', ',' || t.EAPVendorKey || ',') > 0)
  AND (COALESCE(@UnpaidOnly, 0) = 0 OR t.dtePaid IS NULL)
  AND (COALESCE(@EAPFPKey, 0) = 0 OR c.EAPFPKey = @EAPFPKey)
  AND (COALESCE(@EAPVendorKey, 0) = 0 OR t.EAPVendorKey = @EAPVendorKey)
  AND (@IsMoratorium IS NULL OR COALESCE(t.IsMoratorium, 0) = @IsMoratorium)
ORDER BY CASE @SortOrder WHEN 2 THEN co.CountyName WHEN 3 THEN l.LocationDesc ELSE '' END, t.AgencyKey, t.TransmittalNmbr,
    CASE WHEN @SortOrder = 1 THEN c.AccountNmbr ELSE COALESCE(c.BillToLastName, h.LastName) END,
    COALESCE(c.BillToFirstName, h.FirstName);
