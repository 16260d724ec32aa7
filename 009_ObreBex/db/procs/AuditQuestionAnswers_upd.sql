UPDATE AuditQuestionAnswers SET Answer = @Answer, IsPositive = @IsPositive, ListOrder = @ListOrder
WHERE QuestionAnswerKey = @QuestionAnswerKey;
