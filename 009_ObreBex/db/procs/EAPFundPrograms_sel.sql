-- The fund programs an agency uses: the state-wide ones (AgencyKey 0) and its own (all when
-- @AgencyKey is 0 or less), @JustAgency keeps only its own.
-- CalculationMethod holds the client's codes (Flat, MTRXR); a fund program with claims can't be deleted.
SELECT p.EAPFPKey, p.FundName, p.FundDescription, p.InternalID, p.AgencyKey, p.CalcMethod AS CalculationMethod, m.CalcDescription,
    p.IsActive, p.ADMSProgramKey, NOT EXISTS (SELECT 1 FROM ApplicationClaims c WHERE c.EAPFPKey = p.EAPFPKey) AS CanDelete
FROM EAPFundPrograms p
LEFT JOIN CalculationMethods m ON m.CalcMethod = p.CalcMethod
WHERE (@AgencyKey <= 0 OR p.AgencyKey IN (0, @AgencyKey))
  AND (COALESCE(@EAPFPKey, 0) = 0 OR p.EAPFPKey = @EAPFPKey)
  AND (@JustActive = 0 OR p.IsActive = 1)
  AND (@JustAgency = 0 OR p.AgencyKey = @AgencyKey)
ORDER BY p.FundName;
