-- Marks an application's audit complete (or not) on the state or the agency side, by the user.
INSERT OR IGNORE INTO ApplicationAudits (ApplicationKey, AgencyKey) SELECT ApplicationKey, AgencyKey FROM Application WHERE ApplicationKey = @ApplicationKey;
UPDATE ApplicationAudits SET StateCompleted = @IsComplete, DateStateCompleted = CASE WHEN @IsComplete = 1 THEN datetime('now', 'localtime') END,
       StateUserKey = @UserKey
WHERE ApplicationKey = @ApplicationKey AND @IsState = 1;
UPDATE ApplicationAudits SET AgencyCompleted = @IsComplete, DateAgencyCompleted = CASE WHEN @IsComplete = 1 THEN datetime('now', 'localtime') END,
       AgencyUserKey = @UserKey
WHERE ApplicationKey = @ApplicationKey AND COALESCE(@IsState, 0) = 0;
