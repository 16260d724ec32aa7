-- The members of one application, then their income types, income details and their
-- relationships to agencies (four result sets).
SELECT * FROM ApplicationMembers WHERE ApplicationKey = @ApplicationKey;
SELECT * FROM ApplicationMemberIncomeTypes WHERE ApplicationKey = @ApplicationKey;
SELECT * FROM ApplicationMemberIncomeDetails WHERE ApplicationKey = @ApplicationKey;
SELECT * FROM MembertoAgencyRelationships WHERE ApplicationKey = @ApplicationKey;
