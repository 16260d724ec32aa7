-- Saves one agency action (a new one when @ActionKey is 0); a flag not given is stored as 0.
UPDATE AgencyActions SET AgencyKey = @AgencyKey, ActionDescription = @ActionDescription, IsActive = @IsActive, EnergyEducation = COALESCE(@EnergyEducation, 0), EnergyKits = COALESCE(@EnergyKits, 0), FamilyDevelopment = COALESCE(@FamilyDevelopment, 0) WHERE ActionKey = @ActionKey;
INSERT INTO AgencyActions (AgencyKey, ActionDescription, IsActive, EnergyEducation, EnergyKits, FamilyDevelopment) SELECT @AgencyKey, @ActionDescription, @IsActive, COALESCE(@EnergyEducation, 0), COALESCE(@EnergyKits, 0), COALESCE(@FamilyDevelopment, 0)
WHERE COALESCE(@ActionKey, 0) = 0 OR NOT EXISTS (SELECT 1 FROM AgencyActions WHERE ActionKey = @ActionKey);
SELECT last_insert_rowid() AS "@ActionKey" WHERE changes() = 1;
