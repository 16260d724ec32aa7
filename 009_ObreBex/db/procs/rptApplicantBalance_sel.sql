-- Per applicant with claims to a vendor (0: any) in a date range and program year: the benefit
-- awarded, the amount claimed and the balance left.
SELECT r.HOHName, r.Address1, r.ZipCode, r.LocationDesc, v.VendorName,
    r.BenefitRegular + COALESCE(r.BenefitCrisis, 0) AS BenefitAmount,
    SUM(c.ClaimAmount) AS ClaimedAmount,
    r.BenefitRegular + COALESCE(r.BenefitCrisis, 0) - SUM(c.ClaimAmount) AS Balance
FROM ApplicationClaims c
JOIN rptApplicants r ON r.ApplicationKey = c.ApplicationKey
LEFT JOIN EAPVendor v ON v.EAPVendorKey = c.EAPVendorKey
WHERE (COALESCE(@EAPVendorKey, 0) <= 0 OR c.EAPVendorKey = @EAPVendorKey) AND (COALESCE(@AgencyKey, 0) <= 0 OR r.AgencyKey = @AgencyKey) AND (COALESCE(@ProgramYear, 0) <= 0 OR r.ProgramYear = @ProgramYear) AND (@StartDate IS NULL OR date(c.dteClaim) >= date(@StartDate)) AND (@EndDate IS NULL OR date(c.dteClaim) <= date(@EndDate))
GROUP BY r.ApplicationKey, v.EAPVendorKey
ORDER BY r.HOHName;
