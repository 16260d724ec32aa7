-- Saves one income type row of a member (under the member's application).
-- A new row (key not above 0) is added and its key sent back in @AppMembersIncomeTypeKey; a stored row is replaced.
INSERT OR REPLACE INTO ApplicationMemberIncomeTypes (AppMembersIncomeTypeKey, ApplicationKey, AppMemberKey, CodeKey, IncomeTypeCK, IncomeDesc, IsSelected)
VALUES (CASE WHEN @AppMembersIncomeTypeKey > 0 THEN @AppMembersIncomeTypeKey END, (SELECT ApplicationKey FROM ApplicationMembers WHERE AppMemberKey = @AppMemberKey), @AppMemberKey, @CodeKey, @IncomeTypeCK, @IncomeDesc, @IsSelected);
SELECT last_insert_rowid() AS "@AppMembersIncomeTypeKey";
