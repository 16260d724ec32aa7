-- An agency's monitoring sessions, then the severities, categories, active users (the agency's and the
-- state's) and active interview questions a session uses.
SELECT SessionKey, AgencyKey, UserKey, DatePulled, DateOnSite, SessionTitle, AppCount, AppStartDate, AppEndDate,
    SuggestedImprovements, ResponseRequiredBy
FROM MonitorSessions WHERE AgencyKey = @AgencyKey ORDER BY DatePulled DESC;
SELECT SeverityKey, SeverityText FROM MonitorSeverityTypes ORDER BY SeverityKey;
SELECT CategoryKey, CategoryName FROM MonitorCategories ORDER BY CategoryName;
SELECT UserKey, FirstName || ' ' || LastName AS FullName, LastName || ', ' || FirstName AS FullNameReversed
FROM Users WHERE Active = 1 AND (AgencyKey = @AgencyKey OR AgencyKey IN (SELECT AgencyKey FROM Agency WHERE IsState = 1))
ORDER BY LastName, FirstName;
SELECT InterviewQuestionKey, QuestionText FROM MonitorInterviewQuestions WHERE IsActive = 1 ORDER BY InterviewQuestionKey;
