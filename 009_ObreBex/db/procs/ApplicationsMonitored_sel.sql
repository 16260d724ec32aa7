-- The applications of an agency's program year pulled for audit (those of one pull when @PullTime is
-- given), with the head of household, county, who audited them on each side and when (1/1/1900 when not
-- yet) and the findings (answers that are not positive) each side gave.
SELECT a.ApplicationKey, h.FirstName AS HOHFirstName, h.LastName AS HOHLastName, h.SSN AS HOHSSN, h.DOB AS HOHDOB,
    x.AgencyPulled, x.StatePulled, x.DateAgencyPulled, x.DateStatePulled, x.AgencyCompleted, x.StateCompleted,
    x.DateAgencyCompleted, x.DateStateCompleted, h.LastName || ', ' || h.FirstName AS HOHName,
    COALESCE(au.FirstName || ' ' || au.LastName, '') AS AgencyUser, COALESCE(su.FirstName || ' ' || su.LastName, '') AS StateUser,
    COALESCE(x.DateAgencyCompleted, '1900-01-01 00:00:00') AS AgencyAuditDate, COALESCE(x.DateStateCompleted, '1900-01-01 00:00:00') AS StateAuditDate,
    (SELECT COUNT(*) FROM AuditQuestionsAnswered q JOIN AuditQuestionAnswers qa ON qa.QuestionAnswerKey = q.AgencyQuestionAnswerKey
        WHERE q.ApplicationKey = a.ApplicationKey AND qa.IsPositive = 0) AS AgencyFindingsCount,
    (SELECT COUNT(*) FROM AuditQuestionsAnswered q JOIN AuditQuestionAnswers qa ON qa.QuestionAnswerKey = q.StateQuestionAnswerKey
        WHERE q.ApplicationKey = a.ApplicationKey AND qa.IsPositive = 0) AS StateFindingsCount,
    c.CountyName, a.dteApplication
FROM ApplicationAudits x
JOIN Application a ON a.ApplicationKey = x.ApplicationKey
LEFT JOIN ApplicationMembers h ON h.ApplicationKey = a.ApplicationKey AND h.IsHOH = 1
LEFT JOIN Users au ON au.UserKey = x.AgencyUserKey
LEFT JOIN Users su ON su.UserKey = x.StateUserKey
LEFT JOIN Counties c ON c.CountyKey = a.CountyKey
WHERE a.AgencyKey = @AgencyKey AND a.ProgramYear = @ProgramYear
  AND (x.AgencyPulled = 1 OR x.StatePulled = 1)
  AND (@PullTime IS NULL OR x.DateAgencyPulled = @PullTime OR x.DateStatePulled = @PullTime)
ORDER BY a.ApplicationKey;
