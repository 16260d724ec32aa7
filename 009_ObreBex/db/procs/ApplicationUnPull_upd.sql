-- Takes an application back out of the audit on the state side (@IsState) or the agency's.
UPDATE ApplicationAudits SET
    AgencyPulled = CASE WHEN @IsState = 1 THEN AgencyPulled ELSE 0 END,
    DateAgencyPulled = CASE WHEN @IsState = 1 THEN DateAgencyPulled END,
    StatePulled = CASE WHEN @IsState = 1 THEN 0 ELSE StatePulled END,
    DateStatePulled = CASE WHEN @IsState = 1 THEN NULL ELSE DateStatePulled END
WHERE ApplicationKey = @ApplicationKey AND AgencyKey = @AgencyKey;
