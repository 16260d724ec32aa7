-- The applicants referred to one referral option in a date range and program year.
SELECT r.HOHName, r.Address1, r.City, r.ZipCode, r.PhoneArea, r.PhoneNmbr, r.LocationDesc, r.ApplicationDate,
    x.CodeDescription AS Referral, f.dteReferral
FROM ApplicationReferrals f
JOIN rptApplicants r ON r.ApplicationKey = f.ApplicationKey
LEFT JOIN Codes x ON x.CodeKey = f.ReferralCK
WHERE f.ReferralCK = @ReferralCK AND (COALESCE(@AgencyKey, 0) <= 0 OR r.AgencyKey = @AgencyKey) AND (COALESCE(@ProgramYear, 0) <= 0 OR r.ProgramYear = @ProgramYear)
  AND (@StartDate IS NULL OR date(f.dteReferral) >= date(@StartDate)) AND (@EndDate IS NULL OR date(f.dteReferral) <= date(@EndDate))
ORDER BY r.HOHName;
