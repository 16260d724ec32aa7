-- Takes an SSN off the restricted list.
DELETE FROM RestrictedSSN WHERE RestrictedSSNKey = @RestrictedSSNKey;
