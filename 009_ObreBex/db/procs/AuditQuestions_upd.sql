UPDATE AuditQuestions SET QuestionText = @QuestionText, StateOnly = @StateOnly, IsActive = @IsActive, ListOrder = @ListOrder
WHERE QuestionKey = @QuestionKey;
