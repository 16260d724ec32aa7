-- Adds an SSN to the restricted list (an SSN already on it stays as it is).
INSERT INTO RestrictedSSN (AgencyKey, SSN) SELECT @AgencyKey, @SSN
WHERE NOT EXISTS (SELECT 1 FROM RestrictedSSN WHERE SSN = @SSN);
