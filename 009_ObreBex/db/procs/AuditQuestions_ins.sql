INSERT INTO AuditQuestions (QuestionCategoryKey, QuestionText, AgencyKey, StateOnly, IsActive, ListOrder)
VALUES (@QuestionCategoryKey, @QuestionText, @AgencyKey, @StateOnly, @IsActive, @ListOrder);
SELECT last_insert_rowid() AS "@QuestionKey";
