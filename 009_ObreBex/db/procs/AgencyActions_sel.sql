-- The actions an agency can record: its own and, unless @JustAgency, the state-wide ones.
SELECT ActionKey, AgencyKey, ActionDescription, IsActive, EnergyEducation, EnergyKits, FamilyDevelopment
FROM AgencyActions
WHERE (COALESCE(@ActionKey, 0) = 0 OR ActionKey = @ActionKey)
  AND (@AgencyKey <= 0 OR AgencyKey = @AgencyKey OR (@JustAgency = 0 AND AgencyKey = 0))
  AND (@JustActive = 0 OR IsActive = 1)
ORDER BY ActionDescription;
