-- The answers to choose from for those audit questions (same choice of questions as AuditQuestions_sel).
-- DeactivateOnly: an answer an audit already gave can't be deleted, only its question deactivated.
SELECT r.QuestionAnswerKey, r.QuestionKey, r.Answer, r.IsPositive, r.ListOrder,
    EXISTS (SELECT 1 FROM AuditQuestionsAnswered a WHERE r.QuestionAnswerKey IN (a.AgencyQuestionAnswerKey, a.StateQuestionAnswerKey)) AS DeactivateOnly
FROM AuditQuestionAnswers r JOIN AuditQuestions q ON q.QuestionKey = r.QuestionKey
WHERE (q.AgencyKey = 0 OR q.AgencyKey = @AgencyKey OR COALESCE(@AgencyKey, 0) <= 0)
  AND (COALESCE(@IsState, 0) = 1 OR COALESCE(q.StateOnly, 0) = 0)
  AND (COALESCE(@ActiveOnly, 0) = 0 OR q.IsActive = 1)
ORDER BY r.QuestionKey, r.ListOrder;
