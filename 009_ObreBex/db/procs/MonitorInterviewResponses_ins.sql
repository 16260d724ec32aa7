INSERT INTO MonitorInterviewResponses (InterviewResponseKey, SessionKey, InterviewQuestionKey, RespondentFirstName,
    RespondentLastName, ResponseText)
VALUES (CASE WHEN @InterviewResponseKey > 0 THEN @InterviewResponseKey END, @SessionKey, @InterviewQuestionKey,
    @RespondentFirstName, @RespondentLastName, @ResponseText);
