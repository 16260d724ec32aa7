-- What the client needs to submit the transmittals of @TransmittalKeyList ("1,2") to ADMS as draws:
-- 0 one row a transmittal with the award it draws from (and the award returns of funds go to),
-- 1 its line items (claim amounts by the fund program's ADMS line items of their year), 2 the vendors, 3 an empty
-- table the client fills with the errors and warnings ADMS gives back.
SELECT t.TransmittalKey, t.TransmittalNmbr, t.EAPVendorKey, t.BatchNmbr, m.ADMS_DevelopmentProgramKey,
    pi.ADMS_PI_DevelopmentProgramKey, t.ADMS_DrawKey
FROM Transmittals t
LEFT JOIN MasterFundingPrograms m ON m.ProgramYear = (SELECT MAX(a.ProgramYear) FROM ApplicationClaims c
    JOIN Application a ON a.ApplicationKey = c.ApplicationKey WHERE c.TransmittalKey = t.TransmittalKey)
LEFT JOIN MasterFundingProgramPIAwards pi ON pi.MasterFundingProgramKey = m.MasterFundingProgramKey
WHERE instr(',' || replace(@TransmittalKeyList, ' ', '') || ',', ',' || t.TransmittalKey || ',') > 0
ORDER BY t.TransmittalKey;
SELECT c.TransmittalKey, c.EAPFPKey, afp.ProgramLineItemKey AS ADMS_ProgramLineItemKey,
    afp.PI_ProgramLineItemKey AS ADMS_PI_ProgramLineItemKey, SUM(c.ClaimAmount) AS LineItemAmount
FROM ApplicationClaims c
JOIN Transmittals t ON t.TransmittalKey = c.TransmittalKey
LEFT JOIN EAPAgencyFundPrograms afp ON afp.AgencyKey = t.AgencyKey AND afp.EAPFPKey = c.EAPFPKey AND EXISTS (SELECT 1 FROM Application a
    JOIN ProgramYears y ON y.ProgramYear = a.ProgramYear WHERE a.ApplicationKey = c.ApplicationKey AND afp.dteStart <= y.EndDate AND afp.dteEnd >= y.StartDate)
WHERE instr(',' || replace(@TransmittalKeyList, ' ', '') || ',', ',' || c.TransmittalKey || ',') > 0
GROUP BY c.TransmittalKey, c.EAPFPKey, afp.ProgramLineItemKey, afp.PI_ProgramLineItemKey, CASE WHEN c.ClaimAmount < 0 THEN 1 ELSE 0 END
ORDER BY c.TransmittalKey;
SELECT DISTINCT v.EAPVendorKey, v.VendorName, COALESCE(v.ContactName, '') AS VendorContactName,
    COALESCE(v.EmailAddress, '') AS VendorEmailAddress, COALESCE(v.BusinessArea, '') || COALESCE(v.BusinessNmbr, '') AS VendorPhoneNumber,
    TRIM(COALESCE(v.Address1, '') || ' ' || COALESCE(v.Address2, '')) AS VendorStreet, COALESCE(v.City, '') AS VendorCity,
    COALESCE(v.State, '') AS VendorState, COALESCE(v.ZipCode, '') AS VendorZipCode
FROM Transmittals t JOIN EAPVendor v ON v.EAPVendorKey = t.EAPVendorKey
WHERE instr(',' || replace(@TransmittalKeyList, ' ', '') || ',', ',' || t.TransmittalKey || ',') > 0;
SELECT TransmittalKey, 0 AS ErrorCode, '' AS ErrorDetails, '' AS ErrorMessage, 0 AS IsWarning FROM Transmittals WHERE 0;
