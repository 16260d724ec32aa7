-- Removes one income detail line.
DELETE FROM ApplicationMemberIncomeDetails WHERE ApplicationMemberIncomeDetailKey = @ApplicationMemberIncomeDetailKey;
