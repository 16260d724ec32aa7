-- Saves one location of an agency (a new one when @AgencyLocationKey is 0); @IsMain makes it the
-- agency's main location and the others not main.
UPDATE AgencyLocations SET AgencyKey = @AgencyKey, LocationDesc = @LocationDesc, IsActive = @IsActive, MainLocationKey = @IsMain
WHERE AgencyLocationKey = @AgencyLocationKey;
INSERT INTO AgencyLocations (AgencyKey, LocationDesc, IsActive, MainLocationKey) SELECT @AgencyKey, @LocationDesc, @IsActive, @IsMain
WHERE COALESCE(@AgencyLocationKey, 0) = 0 OR NOT EXISTS (SELECT 1 FROM AgencyLocations WHERE AgencyLocationKey = @AgencyLocationKey);
SELECT last_insert_rowid() AS "@AgencyLocationKey" WHERE changes() = 1;
UPDATE AgencyLocations SET MainLocationKey = 0 WHERE @IsMain = 1 AND AgencyKey = @AgencyKey AND AgencyLocationKey <> @AgencyLocationKey;
UPDATE Agency SET MainLocationKey = @AgencyLocationKey WHERE @IsMain = 1 AND AgencyKey = @AgencyKey;
