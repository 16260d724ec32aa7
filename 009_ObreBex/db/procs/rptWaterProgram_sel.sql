-- The agency's applicants given a water benefit with service in a date range.
SELECT r.HOHName, r.Address1, r.City, r.ZipCode, r.LocationDesc, r.dteWaterService, r.WaterBenefitAmount
FROM rptApplicants r
WHERE (COALESCE(@AgencyKey, 0) <= 0 OR r.AgencyKey = @AgencyKey) AND r.WaterBenefitAmount > 0
  AND (@StartDate IS NULL OR date(r.dteWaterService) >= date(@StartDate)) AND (@EndDate IS NULL OR date(r.dteWaterService) <= date(@EndDate))
ORDER BY r.dteWaterService, r.HOHName;
