-- The notification letters of an agency's decided (approved or denied) applications: those printed
-- @PrintNmbr times so far (0: not yet printed), of one application (-1: all) or with claims of the
-- fund programs listed - with @BatchNmbr, the letters printed in that batch. @GroupByLocation puts
-- them in order of location.
SELECT r.ApplicationKey, r.ApplicationDate, r.HOHName, r.HouseNmbr, r.Address1, r.Address2, r.City, r.State, r.ZipCode,
    r.LocationDesc, r.StatusDesc, r.BenefitRegular + COALESCE(r.BenefitCrisis, 0) AS BenefitAmount, r.AgencyName
FROM rptApplicants r
WHERE (COALESCE(@BatchNmbr, 0) > 0 AND r.AgencyKey = @AgencyKey
       AND r.ApplicationKey IN (SELECT n.ApplicationKey FROM NotificationLetters n WHERE n.AgencyKey = @AgencyKey AND n.BatchNmbr = @BatchNmbr))
   OR (COALESCE(@BatchNmbr, 0) <= 0 AND r.AgencyKey = @AgencyKey
  AND r.EAPApplicationStatus IN (SELECT CodeKey FROM Codes WHERE CategoryKey = 29 AND CodeName IN ('APP', 'DEN'))
  AND (SELECT COUNT(*) FROM NotificationLetters n WHERE n.ApplicationKey = r.ApplicationKey) = COALESCE(@PrintNmbr, 0)
  AND (COALESCE(@ApplicationKey, 0) <= 0 OR r.ApplicationKey = @ApplicationKey)
  AND (@EAPFPKeys IS NULL OR EXISTS (SELECT 1 FROM ApplicationClaims c WHERE c.ApplicationKey = r.ApplicationKey
       AND instr(',' || @EAPFPKeys || ',', ',' || c.EAPFPKey || ',') > 0)))
ORDER BY CASE WHEN COALESCE(@GroupByLocation, 0) = 1 THEN r.LocationDesc ELSE '' END, r.HOHName;
