-- Agency fund programs whose period meets @dteStart to @dteEnd, 0 keys leave those filters off.
SELECT a.EAPAFPKey, a.AgencyKey, a.EAPFPKey, p.FundName, p.InternalID, a.dteStart, a.dteEnd, a.IsActive
FROM EAPAgencyFundPrograms a
JOIN EAPFundPrograms p ON p.EAPFPKey = a.EAPFPKey
WHERE (COALESCE(@EAPAFPKey, 0) = 0 OR a.EAPAFPKey = @EAPAFPKey)
  AND (COALESCE(@AgencyKey, 0) = 0 OR a.AgencyKey = @AgencyKey)
  AND (COALESCE(@EAPFPKey, 0) = 0 OR a.EAPFPKey = @EAPFPKey)
  AND (@JustActive = 0 OR a.IsActive = 1)
  AND (@JustAgency = 0 OR p.AgencyKey = a.AgencyKey)
  AND a.dteStart <= @dteEnd AND a.dteEnd >= @dteStart;
