-- The members of one application (with their full name), then their income types (with the income code's
-- name and description), income details and their relationships to agencies (four result sets).
SELECT m.*, trim(COALESCE(m.FirstName, '') || ' ' || COALESCE(m.LastName, '')) AS FullName
FROM ApplicationMembers m WHERE m.ApplicationKey = @ApplicationKey;
SELECT t.*, c.CodeName, c.CodeDescription, c.IsActive
FROM ApplicationMemberIncomeTypes t LEFT JOIN Codes c ON c.CodeKey = t.CodeKey
WHERE t.ApplicationKey = @ApplicationKey;
SELECT * FROM ApplicationMemberIncomeDetails WHERE ApplicationKey = @ApplicationKey;
SELECT * FROM MembertoAgencyRelationships WHERE ApplicationKey = @ApplicationKey;
