DELETE FROM AuditQuestionAnswers WHERE QuestionAnswerKey = @QuestionAnswerKey;
