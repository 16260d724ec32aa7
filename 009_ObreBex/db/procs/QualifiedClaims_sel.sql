-- The applications of an agency's program year that have an approved claim of a fund and claim type
-- and match the household filters (NULL: not filtered): heating fuel, ownership, head of household 60
-- or older, members at risk (under 6), disabled or elderly (60 or older), electric included and
-- subsidized. One row an application, with its first such claim and the vendor and account of it,
-- where a batch claim goes.
SELECT c.ApplicationKey, MIN(c.ClaimKey) AS ClaimKey, a.dteApplication, h.LastName || ', ' || h.FirstName AS HoHName,
    c.EAPVendorKey, v.VendorName, c.AccountNmbr, c.PremiseCode, a.LocationKey, h.FirstName AS BillToFirstName,
    h.LastName AS BillToLastName, '' AS Remove
FROM ApplicationClaims c
JOIN Application a ON a.ApplicationKey = c.ApplicationKey
LEFT JOIN ApplicationMembers h ON h.ApplicationKey = a.ApplicationKey AND h.IsHOH = 1
LEFT JOIN EAPVendor v ON v.EAPVendorKey = c.EAPVendorKey
WHERE a.AgencyKey = @AgencyKey AND a.ProgramYear = @ProgramYear AND c.EAPFPKey = @EAPFPKey AND c.ClaimTypeCK = @ClaimTypeCK
  AND c.EVClaimDenialKey IS NULL AND c.HVClaimDenialKey IS NULL
  AND a.EAPApplicationStatus IN (SELECT CodeKey FROM Codes WHERE CategoryKey = 29 AND CodeName = 'APP')
  AND (@HeatFuelCK IS NULL OR a.HeatFuelCK = @HeatFuelCK)
  AND (@OwnershipCK IS NULL OR a.OwnershipCK = @OwnershipCK)
  AND (@ElectricIncluded IS NULL OR COALESCE(a.ElectricIncluded, 0) = @ElectricIncluded)
  AND (@Subsidized IS NULL OR COALESCE(a.Subsidized, 0) = @Subsidized)
  AND (@HoHIsOld IS NULL OR (julianday(a.dteApplication) - julianday(h.DOB) >= 60 * 365.25) = @HoHIsOld)
  AND (@TtlAtRiskGT0 IS NULL OR (EXISTS (SELECT 1 FROM ApplicationMembers m WHERE m.ApplicationKey = a.ApplicationKey
        AND julianday(a.dteApplication) - julianday(m.DOB) < 6 * 365.25)) = @TtlAtRiskGT0)
  AND (@TtlDisabledGT0 IS NULL OR (EXISTS (SELECT 1 FROM ApplicationMembers m WHERE m.ApplicationKey = a.ApplicationKey
        AND m.Disabled = 1)) = @TtlDisabledGT0)
  AND (@TtlElderlyGT0 IS NULL OR (EXISTS (SELECT 1 FROM ApplicationMembers m WHERE m.ApplicationKey = a.ApplicationKey
        AND julianday(a.dteApplication) - julianday(m.DOB) >= 60 * 365.25)) = @TtlElderlyGT0)
GROUP BY c.ApplicationKey
ORDER BY c.ApplicationKey;
