-- Applications of an agency taken in a date range (and program year), of the statuses and locations
-- listed (NULL: all) - @SpecialReview limits them to those marked for special review.
SELECT r.ApplicationKey, r.ApplicationDate, r.HOHName, r.Address1, r.City, r.ZipCode, r.LocationDesc, r.StatusDesc,
    r.HouseholdSize, r.HouseholdIncome, r.MatrixScore, r.BenefitRegular
FROM rptApplicants r
WHERE (COALESCE(@AgencyKey, 0) <= 0 OR r.AgencyKey = @AgencyKey) AND (@StartDate IS NULL OR date(r.ApplicationDate) >= date(@StartDate)) AND (@EndDate IS NULL OR date(r.ApplicationDate) <= date(@EndDate)) AND (COALESCE(@ProgramYear, 0) <= 0 OR r.ProgramYear = @ProgramYear) AND (@LocationKeys IS NULL OR instr(',' || @LocationKeys || ',', ',' || r.LocationKey || ',') > 0)
  AND (@StatusKeys IS NULL OR instr(',' || @StatusKeys || ',', ',' || r.EAPApplicationStatus || ',') > 0)
  AND (COALESCE(@SpecialReview, 0) = 0 OR r.SpecialReview = 1)
ORDER BY r.ApplicationDate, r.HOHName;
