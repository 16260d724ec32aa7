-- The fund programs an agency uses: the state-wide ones (AgencyKey 0) and its own (all when
-- @AgencyKey is 0 or less), @JustAgency keeps only its own.
SELECT p.EAPFPKey, p.FundName, p.FundDescription, p.InternalID, p.AgencyKey, p.CalcMethod, m.CalcDescription, p.IsActive
FROM EAPFundPrograms p
LEFT JOIN CalculationMethods m ON m.CalcMethod = p.CalcMethod
WHERE (@AgencyKey <= 0 OR p.AgencyKey IN (0, @AgencyKey))
  AND (COALESCE(@EAPFPKey, 0) = 0 OR p.EAPFPKey = @EAPFPKey)
  AND (@JustActive = 0 OR p.IsActive = 1)
  AND (@JustAgency = 0 OR p.AgencyKey = @AgencyKey)
ORDER BY p.FundName;
