-- Pulls applications of an agency's program year for audit on the state side (@IsState) or the
-- agency's: the one of @ApplicationKey, or @AppsToReturn taken at random among those not yet pulled
-- on that side and matching the filters (0/NULL: not filtered): county, location, status, taken
-- from @dteStart to @dteEnd, by intake worker. The pull is stamped with @PullTime.
INSERT INTO ApplicationAudits (ApplicationKey, AgencyKey, AgencyPulled, StatePulled, DateAgencyPulled, DateStatePulled,
    AgencyUserKey, StateUserKey)
SELECT a.ApplicationKey, a.AgencyKey, 1 - @IsState, @IsState, CASE WHEN @IsState = 0 THEN @PullTime END,
    CASE WHEN @IsState = 1 THEN @PullTime END, CASE WHEN @IsState = 0 THEN @UserKey END, CASE WHEN @IsState = 1 THEN @UserKey END
FROM Application a LEFT JOIN ApplicationAudits x ON x.ApplicationKey = a.ApplicationKey
WHERE a.AgencyKey = @AgencyKey AND a.ProgramYear = @ProgramYear
  AND (COALESCE(@ApplicationKey, 0) = 0 OR a.ApplicationKey = @ApplicationKey)
  AND CASE WHEN @IsState = 1 THEN COALESCE(x.StatePulled, 0) = 0 ELSE COALESCE(x.AgencyPulled, 0) = 0 END
  AND (COALESCE(@CountyKey, 0) = 0 OR a.CountyKey = @CountyKey)
  AND (COALESCE(@LocationKey, 0) = 0 OR a.LocationKey = @LocationKey)
  AND (COALESCE(@AppStatusKey, 0) = 0 OR a.EAPApplicationStatus = @AppStatusKey)
  AND (@dteStart IS NULL OR date(a.dteApplication) >= date(@dteStart))
  AND (@dteEnd IS NULL OR date(a.dteApplication) <= date(@dteEnd))
  AND (COALESCE(@IntakeUserKey, 0) = 0 OR a.UserKey = @IntakeUserKey)
ORDER BY random() LIMIT CASE WHEN COALESCE(@ApplicationKey, 0) = 0 THEN @AppsToReturn ELSE 1 END
ON CONFLICT (ApplicationKey) DO UPDATE SET
    AgencyPulled = CASE WHEN @IsState = 1 THEN AgencyPulled ELSE 1 END,
    StatePulled = CASE WHEN @IsState = 1 THEN 1 ELSE StatePulled END,
    DateAgencyPulled = CASE WHEN @IsState = 1 THEN DateAgencyPulled ELSE @PullTime END,
    DateStatePulled = CASE WHEN @IsState = 1 THEN @PullTime ELSE DateStatePulled END,
    AgencyUserKey = CASE WHEN @IsState = 1 THEN AgencyUserKey ELSE @UserKey END,
    StateUserKey = CASE WHEN @IsState = 1 THEN @UserKey ELSE StateUserKey END;
