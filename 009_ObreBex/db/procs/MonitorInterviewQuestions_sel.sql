SELECT InterviewQuestionKey, QuestionText, IsActive FROM MonitorInterviewQuestions ORDER BY InterviewQuestionKey;
