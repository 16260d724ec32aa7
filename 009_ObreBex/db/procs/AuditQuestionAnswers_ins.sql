INSERT INTO AuditQuestionAnswers (QuestionKey, Answer, IsPositive, ListOrder) VALUES (@QuestionKey, @Answer, @IsPositive, @ListOrder);
SELECT last_insert_rowid() AS "@QuestionAnswerKey";
