-- The water benefits of a date range per location of the agency.
SELECT r.LocationDesc, COUNT(*) AS Households, SUM(r.WaterBenefitAmount) AS WaterBenefitAmount
FROM rptApplicants r
WHERE (COALESCE(@AgencyKey, 0) <= 0 OR r.AgencyKey = @AgencyKey) AND r.WaterBenefitAmount > 0
  AND (@StartDate IS NULL OR date(r.dteWaterService) >= date(@StartDate)) AND (@EndDate IS NULL OR date(r.dteWaterService) <= date(@EndDate))
GROUP BY r.LocationKey
ORDER BY r.LocationDesc;
