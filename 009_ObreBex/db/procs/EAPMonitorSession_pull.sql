-- Starts a monitoring session of an agency: when applications taken from @AppStartDate to
-- @AppEndDate match the criteria chosen (@SelectedCriteria "code~value|...", value -1: all; 1
-- location, 2 application status, 3 heating fuel), the session is made with @AppCount of them taken
-- at random (their household income and matrix points as they stand), the transmittals of their
-- claims and the criteria. @SessionKey comes back (0: no application matched).
SELECT 0 AS "@SessionKey";
INSERT INTO MonitorSessions (AgencyKey, UserKey, DatePulled, DateOnSite, SessionTitle, AppCount, AppStartDate, AppEndDate)
SELECT @AgencyKey, @UserKey, datetime('now', 'localtime'), CASE WHEN date(@DateOnSite) > '1900-01-01' THEN @DateOnSite END,
    @SessionTitle, @AppCount, @AppStartDate, @AppEndDate
WHERE EXISTS (SELECT 1 FROM Application a WHERE a.AgencyKey = @AgencyKey AND date(a.dteApplication) BETWEEN date(@AppStartDate) AND date(@AppEndDate)
  AND (instr('|' || @SelectedCriteria || '|', '|1~') = 0 OR instr('|' || @SelectedCriteria || '|', '|1~-1|') > 0
       OR instr('|' || @SelectedCriteria || '|', '|1~' || a.LocationKey || '|') > 0)
  AND (instr('|' || @SelectedCriteria || '|', '|2~') = 0 OR instr('|' || @SelectedCriteria || '|', '|2~-1|') > 0
       OR instr('|' || @SelectedCriteria || '|', '|2~' || a.EAPApplicationStatus || '|') > 0)
  AND (instr('|' || @SelectedCriteria || '|', '|3~') = 0 OR instr('|' || @SelectedCriteria || '|', '|3~-1|') > 0
       OR instr('|' || @SelectedCriteria || '|', '|3~' || a.HeatFuelCK || '|') > 0));
SELECT last_insert_rowid() AS "@SessionKey" WHERE changes() = 1;
INSERT INTO MonitorSessionApplications (SessionKey, ApplicationKey, Income, MatrixPoints)
SELECT @SessionKey, a.ApplicationKey,
    (SELECT COALESCE(SUM(m.Income), 0) FROM ApplicationMembers m WHERE m.ApplicationKey = a.ApplicationKey), a.MatrixPoints
FROM Application a
WHERE @SessionKey > 0 AND a.AgencyKey = @AgencyKey AND date(a.dteApplication) BETWEEN date(@AppStartDate) AND date(@AppEndDate)
  AND (instr('|' || @SelectedCriteria || '|', '|1~') = 0 OR instr('|' || @SelectedCriteria || '|', '|1~-1|') > 0
       OR instr('|' || @SelectedCriteria || '|', '|1~' || a.LocationKey || '|') > 0)
  AND (instr('|' || @SelectedCriteria || '|', '|2~') = 0 OR instr('|' || @SelectedCriteria || '|', '|2~-1|') > 0
       OR instr('|' || @SelectedCriteria || '|', '|2~' || a.EAPApplicationStatus || '|') > 0)
  AND (instr('|' || @SelectedCriteria || '|', '|3~') = 0 OR instr('|' || @SelectedCriteria || '|', '|3~-1|') > 0
       OR instr('|' || @SelectedCriteria || '|', '|3~' || a.HeatFuelCK || '|') > 0)
ORDER BY random() LIMIT @AppCount;
INSERT INTO MonitorSessionTransmittals (SessionKey, TransmittalKey)
SELECT DISTINCT @SessionKey, c.TransmittalKey
FROM MonitorSessionApplications sa JOIN ApplicationClaims c ON c.ApplicationKey = sa.ApplicationKey
WHERE sa.SessionKey = @SessionKey AND c.TransmittalKey IS NOT NULL;
WITH RECURSIVE s(rest, item) AS (SELECT @SelectedCriteria || '|', NULL
    UNION ALL SELECT substr(rest, instr(rest, '|') + 1), substr(rest, 1, instr(rest, '|') - 1) FROM s WHERE rest <> '')
INSERT INTO MonitorSessionCriteria (SessionKey, CriteriaCodeKey, SelectedValue)
SELECT @SessionKey, CAST(substr(item, 1, instr(item, '~') - 1) AS INT), CAST(substr(item, instr(item, '~') + 1) AS INT)
FROM s WHERE @SessionKey > 0 AND instr(COALESCE(item, ''), '~') > 0;
