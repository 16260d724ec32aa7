-- Removes one income type row.
DELETE FROM ApplicationMemberIncomeTypes WHERE AppMembersIncomeTypeKey = @AppMembersIncomeTypeKey;
