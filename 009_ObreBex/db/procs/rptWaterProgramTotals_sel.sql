-- The agency's water benefits of a date range in total.
SELECT COUNT(*) AS Households, COALESCE(SUM(r.HouseholdSize), 0) AS Persons, COALESCE(SUM(r.WaterBenefitAmount), 0) AS WaterBenefitAmount
FROM rptApplicants r
WHERE (COALESCE(@AgencyKey, 0) <= 0 OR r.AgencyKey = @AgencyKey) AND r.WaterBenefitAmount > 0
  AND (@StartDate IS NULL OR date(r.dteWaterService) >= date(@StartDate)) AND (@EndDate IS NULL OR date(r.dteWaterService) <= date(@EndDate));
