-- Saves one agency action (a new one when @ActionKey is 0).
UPDATE AgencyActions SET AgencyKey = @AgencyKey, ActionDescription = @ActionDescription, IsActive = @IsActive, EnergyEducation = @EnergyEducation, EnergyKits = @EnergyKits, FamilyDevelopment = @FamilyDevelopment WHERE ActionKey = @ActionKey;
INSERT INTO AgencyActions (AgencyKey, ActionDescription, IsActive, EnergyEducation, EnergyKits, FamilyDevelopment) SELECT @AgencyKey, @ActionDescription, @IsActive, @EnergyEducation, @EnergyKits, @FamilyDevelopment
WHERE COALESCE(@ActionKey, 0) = 0 OR NOT EXISTS (SELECT 1 FROM AgencyActions WHERE ActionKey = @ActionKey);
SELECT last_insert_rowid() AS "@ActionKey" WHERE changes() = 1;
