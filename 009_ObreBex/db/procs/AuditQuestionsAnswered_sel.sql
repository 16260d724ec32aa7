-- The audit questions of an application with the answers and comments given so far.
SELECT q.QuestionKey, q.QuestionCategoryKey, q.QuestionText, q.AgencyKey, q.StateOnly, q.IsActive, q.ListOrder,
       COALESCE(x.StateQuestionAnswerKey, -1) AS StateQuestionAnswerKey, sa.Answer AS StateAnswer,
       COALESCE(x.AgencyQuestionAnswerKey, -1) AS AgencyQuestionAnswerKey, aa.Answer AS AgencyAnswer,
       COALESCE(x.StateComment, '') AS StateComment, COALESCE(x.AgencyComment, '') AS AgencyComment
FROM AuditQuestions q
LEFT JOIN AuditQuestionsAnswered x ON x.QuestionKey = q.QuestionKey AND x.ApplicationKey = @ApplicationKey
LEFT JOIN AuditQuestionAnswers sa ON sa.QuestionAnswerKey = x.StateQuestionAnswerKey
LEFT JOIN AuditQuestionAnswers aa ON aa.QuestionAnswerKey = x.AgencyQuestionAnswerKey
WHERE (q.AgencyKey = 0 OR q.AgencyKey = @AgencyKey OR COALESCE(@AgencyKey, 0) <= 0)
  AND (COALESCE(@IsState, 0) = 1 OR COALESCE(q.StateOnly, 0) = 0)
  AND (COALESCE(@ActiveOnly, 0) = 0 OR q.IsActive = 1)
ORDER BY q.QuestionCategoryKey, q.AgencyKey, q.ListOrder;
