-- The agency's approved applications of a date range and program year whose benefit is not all
-- claimed yet - @DenialsOnly keeps those with a denied claim.
SELECT r.HOHName, r.Address1, r.ZipCode, r.LocationDesc, r.ApplicationDate,
    r.BenefitRegular + COALESCE(r.BenefitCrisis, 0) AS BenefitAmount,
    COALESCE((SELECT SUM(c.ClaimAmount) FROM ApplicationClaims c WHERE c.ApplicationKey = r.ApplicationKey), 0) AS ClaimedAmount,
    r.BenefitRegular + COALESCE(r.BenefitCrisis, 0)
      - COALESCE((SELECT SUM(c.ClaimAmount) FROM ApplicationClaims c WHERE c.ApplicationKey = r.ApplicationKey), 0) AS UnobligatedBalance
FROM rptApplicants r
WHERE (COALESCE(@AgencyKey, 0) <= 0 OR r.AgencyKey = @AgencyKey) AND (COALESCE(@ProgramYear, 0) <= 0 OR r.ProgramYear = @ProgramYear)
  AND (@StartDate IS NULL OR date(r.ApplicationDate) >= date(@StartDate)) AND (@EndDate IS NULL OR date(r.ApplicationDate) <= date(@EndDate))
  AND r.EAPApplicationStatus IN (SELECT CodeKey FROM Codes WHERE CategoryKey = 29 AND CodeName = 'APP')
  AND r.BenefitRegular + COALESCE(r.BenefitCrisis, 0)
      > COALESCE((SELECT SUM(c.ClaimAmount) FROM ApplicationClaims c WHERE c.ApplicationKey = r.ApplicationKey), 0)
  AND (COALESCE(@DenialsOnly, 0) = 0 OR EXISTS (SELECT 1 FROM ApplicationClaims c WHERE c.ApplicationKey = r.ApplicationKey
       AND (c.EVClaimDenialKey IS NOT NULL OR c.HVClaimDenialKey IS NOT NULL)))
ORDER BY r.HOHName;
