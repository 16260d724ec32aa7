-- Saves one county budget of a fiscal row.
UPDATE EAPAFPFiscalCountyBudget SET EAPAFPFiscalKey = @EAPAFPFiscalKey, CountyKey = @CountyKey, TANFBudget = @TANFBudget, NonTANFBudget = @NonTANFBudget, IsActive = @IsActive WHERE EAPAFPFCBKey = @EAPAFPFCBKey;
INSERT INTO EAPAFPFiscalCountyBudget (EAPAFPFiscalKey, CountyKey, TANFBudget, NonTANFBudget, IsActive) SELECT @EAPAFPFiscalKey, @CountyKey, @TANFBudget, @NonTANFBudget, @IsActive
WHERE COALESCE(@EAPAFPFCBKey, 0) = 0 OR NOT EXISTS (SELECT 1 FROM EAPAFPFiscalCountyBudget WHERE EAPAFPFCBKey = @EAPAFPFCBKey);
SELECT last_insert_rowid() AS "@EAPAFPFCBKey" WHERE changes() = 1;
