-- The categories of the audit questions.
SELECT QuestionCategoryKey, CategoryDescription, ListOrder FROM AuditQuestionCategories ORDER BY ListOrder;
