-- The claims of a batch, found by its name or its key, with the household's name and mailing
-- address (for labels), vendor, account and amount.
SELECT b.BatchClaimKey, b.BatchClaimID, c.ClaimKey, c.ApplicationKey, h.LastName || ', ' || h.FirstName AS HoHName,
    h.FirstName, h.LastName, TRIM(COALESCE(a.HouseNmbr, '') || ' ' || COALESCE(a.Address1, '')) AS Address1, a.Address2,
    a.City, a.State, a.ZipCode, v.VendorName, c.AccountNmbr, f.FundName, c.ClaimTypeCK, c.dteClaim, c.ClaimAmount
FROM BatchClaims b
JOIN ApplicationClaims c ON c.BatchClaimKey = b.BatchClaimKey
JOIN Application a ON a.ApplicationKey = c.ApplicationKey
LEFT JOIN ApplicationMembers h ON h.ApplicationKey = a.ApplicationKey AND h.IsHOH = 1
LEFT JOIN EAPVendor v ON v.EAPVendorKey = c.EAPVendorKey
LEFT JOIN EAPFundPrograms f ON f.EAPFPKey = c.EAPFPKey
WHERE b.BatchClaimID = @BatchClaimID OR CAST(b.BatchClaimKey AS TEXT) = @BatchClaimID
ORDER BY h.LastName, h.FirstName;
