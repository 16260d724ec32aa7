-- Saves one agency action (a new one when @ActionKey is 0).
UPDATE AgencyActions SET AgencyKey = @AgencyKey, ActionDescription = @ActionDescription, IsActive = @IsActive WHERE ActionKey = @ActionKey;
INSERT INTO AgencyActions (AgencyKey, ActionDescription, IsActive) SELECT @AgencyKey, @ActionDescription, @IsActive
WHERE COALESCE(@ActionKey, 0) = 0 OR NOT EXISTS (SELECT 1 FROM AgencyActions WHERE ActionKey = @ActionKey);
SELECT last_insert_rowid() AS "@ActionKey" WHERE changes() = 1;
