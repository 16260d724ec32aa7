-- The members of one application, then their income types (with the income code's name and description),
-- income details and their relationships to agencies (four result sets).
SELECT * FROM ApplicationMembers WHERE ApplicationKey = @ApplicationKey;
SELECT t.*, c.CodeName, c.CodeDescription, c.IsActive
FROM ApplicationMemberIncomeTypes t LEFT JOIN Codes c ON c.CodeKey = t.CodeKey
WHERE t.ApplicationKey = @ApplicationKey;
SELECT * FROM ApplicationMemberIncomeDetails WHERE ApplicationKey = @ApplicationKey;
SELECT * FROM MembertoAgencyRelationships WHERE ApplicationKey = @ApplicationKey;
