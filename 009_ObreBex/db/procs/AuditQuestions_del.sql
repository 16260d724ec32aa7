-- A question and its answers.
DELETE FROM AuditQuestionAnswers WHERE QuestionKey = @QuestionKey;
DELETE FROM AuditQuestions WHERE QuestionKey = @QuestionKey;
