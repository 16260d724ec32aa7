-- Saves one fund program (a new one when @EAPFPKey is 0 or unknown).
UPDATE EAPFundPrograms SET FundName = @FundName, FundDescription = @FundDescription, InternalID = @InternalID, AgencyKey = @AgencyKey, CalcMethod = @CalculationMethod, IsActive = @IsActive WHERE EAPFPKey = @EAPFPKey;
INSERT INTO EAPFundPrograms (FundName, FundDescription, InternalID, AgencyKey, CalcMethod, IsActive) SELECT @FundName, @FundDescription, @InternalID, @AgencyKey, @CalculationMethod, @IsActive
WHERE COALESCE(@EAPFPKey, 0) = 0 OR NOT EXISTS (SELECT 1 FROM EAPFundPrograms WHERE EAPFPKey = @EAPFPKey);
SELECT last_insert_rowid() AS "@EAPFPKey" WHERE changes() = 1;
