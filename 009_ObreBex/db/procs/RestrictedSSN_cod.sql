-- Saves an SSN of the restricted list: an edited one (its key) gets its new number, a new one is
-- added (an SSN already on it stays as it is).
UPDATE RestrictedSSN SET SSN = @SSN WHERE RestrictedSSNKey = @RestrictedSSNKey;
INSERT INTO RestrictedSSN (AgencyKey, SSN) SELECT @AgencyKey, @SSN
WHERE NOT EXISTS (SELECT 1 FROM RestrictedSSN WHERE SSN = @SSN);
