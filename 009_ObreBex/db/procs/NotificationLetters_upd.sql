-- Marks the letters rptNotificationLetters_sel gives for the same filters as printed once more, in
-- batch @BatchNmbr (0: the agency's next batch).
SELECT (SELECT COALESCE(MAX(BatchNmbr), 0) + 1 FROM NotificationLetters WHERE AgencyKey = @AgencyKey) AS "@BatchNmbr"
WHERE COALESCE(@BatchNmbr, 0) <= 0;
INSERT INTO NotificationLetters (ApplicationKey, AgencyKey, BatchNmbr, PrintNmbr, dtePrinted)
SELECT r.ApplicationKey, r.AgencyKey, @BatchNmbr, COALESCE(@PrintNmbr, 0) + 1, datetime('now')
FROM rptApplicants r
WHERE r.AgencyKey = @AgencyKey
  AND r.EAPApplicationStatus IN (SELECT CodeKey FROM Codes WHERE CategoryKey = 29 AND CodeName IN ('APP', 'DEN'))
  AND (SELECT COUNT(*) FROM NotificationLetters n WHERE n.ApplicationKey = r.ApplicationKey) = COALESCE(@PrintNmbr, 0)
  AND (COALESCE(@ApplicationKey, 0) <= 0 OR r.ApplicationKey = @ApplicationKey)
  AND (@EAPFPKeys IS NULL OR EXISTS (SELECT 1 FROM ApplicationClaims c WHERE c.ApplicationKey = r.ApplicationKey
       AND instr(',' || @EAPFPKeys || ',', ',' || c.EAPFPKey || ',') > 0));
UPDATE Application SET NotifyLetterPrinted = 1
WHERE ApplicationKey IN (SELECT ApplicationKey FROM NotificationLetters WHERE AgencyKey = @AgencyKey AND BatchNmbr = @BatchNmbr);
