-- Removes one member with its income rows and agency relationships.
DELETE FROM ApplicationMembers WHERE AppMemberKey = @AppMemberKey;
DELETE FROM ApplicationMemberIncomeTypes WHERE AppMemberKey = @AppMemberKey;
DELETE FROM ApplicationMemberIncomeDetails WHERE AppMemberKey = @AppMemberKey;
DELETE FROM MembertoAgencyRelationships WHERE AppMemberKey = @AppMemberKey;
