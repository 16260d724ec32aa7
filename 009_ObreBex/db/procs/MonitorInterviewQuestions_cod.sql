-- An interview question changed, or added when its key is 0 or less.
UPDATE MonitorInterviewQuestions SET QuestionText = @QuestionText, IsActive = @IsActive WHERE InterviewQuestionKey = @InterviewQuestionKey;
INSERT INTO MonitorInterviewQuestions (QuestionText, IsActive) SELECT @QuestionText, COALESCE(@IsActive, 1) WHERE @InterviewQuestionKey <= 0;
