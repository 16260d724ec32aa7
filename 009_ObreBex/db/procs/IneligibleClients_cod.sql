-- Saves one ineligible client (a new one when the key is 0).
UPDATE IneligibleClients SET AgencyKey = @AgencyKey, UserKey = @UserKey, SSN = @SSN, FirstName = @FirstName, LastName = @LastName, DOB = @DOB, Reason = @Reason, Ineligible = @Ineligible WHERE IneligiblePersonKey = @IneligiblePersonKey;
INSERT INTO IneligibleClients (AgencyKey, UserKey, SSN, FirstName, LastName, DOB, Reason, Ineligible) SELECT @AgencyKey, @UserKey, @SSN, @FirstName, @LastName, @DOB, @Reason, @Ineligible
WHERE COALESCE(@IneligiblePersonKey, 0) = 0 OR NOT EXISTS (SELECT 1 FROM IneligibleClients WHERE IneligiblePersonKey = @IneligiblePersonKey);
SELECT last_insert_rowid() AS "@IneligiblePersonKey" WHERE changes() = 1;
