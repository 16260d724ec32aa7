-- The audit questions an agency's audit asks: the state's (AgencyKey 0) and the agency's own; state-only
-- questions only for a state user; only active ones when @ActiveOnly.
SELECT QuestionKey, QuestionCategoryKey, QuestionText, AgencyKey, StateOnly, IsActive, ListOrder
FROM AuditQuestions
WHERE (AgencyKey = 0 OR AgencyKey = @AgencyKey OR COALESCE(@AgencyKey, 0) <= 0)
  AND (COALESCE(@IsState, 0) = 1 OR COALESCE(StateOnly, 0) = 0)
  AND (COALESCE(@ActiveOnly, 0) = 0 OR IsActive = 1)
ORDER BY QuestionCategoryKey, AgencyKey, ListOrder;
