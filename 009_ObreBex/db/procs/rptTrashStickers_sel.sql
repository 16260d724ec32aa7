-- The trash stickers given to the agency's applicants in a date range.
SELECT r.HOHName, r.Address1, r.ZipCode, r.LocationDesc, t.dteDisbursed, t.StickerCount
FROM ApplicationTrashStickers t
JOIN rptApplicants r ON r.ApplicationKey = t.ApplicationKey
WHERE (COALESCE(@AgencyKey, 0) <= 0 OR r.AgencyKey = @AgencyKey) AND t.StickerCount > 0
  AND (@StartDate IS NULL OR date(t.dteDisbursed) >= date(@StartDate)) AND (@EndDate IS NULL OR date(t.dteDisbursed) <= date(@EndDate))
ORDER BY t.dteDisbursed, r.HOHName;
