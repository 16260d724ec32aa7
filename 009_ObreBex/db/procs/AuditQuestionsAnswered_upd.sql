-- Keeps the answers and comments an application's audit gives a question; an answer key of -1 keeps the
-- stored answer.
INSERT OR IGNORE INTO AuditQuestionsAnswered (ApplicationKey, QuestionKey) VALUES (@ApplicationKey, @QuestionKey);
UPDATE AuditQuestionsAnswered
SET AgencyQuestionAnswerKey = CASE WHEN @AgencyQuestionAnswerKey = -1 THEN AgencyQuestionAnswerKey ELSE @AgencyQuestionAnswerKey END,
    StateQuestionAnswerKey = CASE WHEN @StateQuestionAnswerKey = -1 THEN StateQuestionAnswerKey ELSE @StateQuestionAnswerKey END,
    AgencyComment = @AgencyComment, StateComment = @StateComment
WHERE ApplicationKey = @ApplicationKey AND QuestionKey = @QuestionKey;
