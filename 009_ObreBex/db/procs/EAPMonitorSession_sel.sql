-- One monitoring session (key -1: the empty tables of a new one): its header, applications with
-- their comments, transmittals with their comments, chosen criteria, required actions, findings,
-- comments and interview responses.
SELECT SessionKey, AgencyKey, UserKey, DatePulled, DateOnSite, SessionTitle, AppCount, AppStartDate, AppEndDate,
    SuggestedImprovements, ResponseRequiredBy
FROM MonitorSessions WHERE SessionKey = @SessionKey;
SELECT sa.SessionKey, sa.ApplicationKey, a.dteApplication, h.LastName || ', ' || h.FirstName AS HOHName, l.LocationDesc,
    s.CodeDescription AS StatusDesc, a.BenefitRegular, sa.Income, sa.MatrixPoints
FROM MonitorSessionApplications sa
JOIN Application a ON a.ApplicationKey = sa.ApplicationKey
LEFT JOIN ApplicationMembers h ON h.ApplicationKey = a.ApplicationKey AND h.IsHOH = 1
LEFT JOIN AgencyLocations l ON l.AgencyLocationKey = a.LocationKey
LEFT JOIN Codes s ON s.CodeKey = a.EAPApplicationStatus
WHERE sa.SessionKey = @SessionKey ORDER BY sa.ApplicationKey;
SELECT ApplicationCommentKey, SessionKey, ApplicationKey, Comment, SeverityKey FROM MonitorApplicationComments WHERE SessionKey = @SessionKey;
SELECT st.SessionKey, st.TransmittalKey, t.TransmittalNmbr, v.VendorName, t.dteTransmittal, t.dteFiscal, t.dtePaid, st.VendorPaidOnTime
FROM MonitorSessionTransmittals st
JOIN Transmittals t ON t.TransmittalKey = st.TransmittalKey
LEFT JOIN EAPVendor v ON v.EAPVendorKey = t.EAPVendorKey
WHERE st.SessionKey = @SessionKey ORDER BY t.TransmittalNmbr;
SELECT TransmittalCommentKey, SessionKey, TransmittalKey, Comment, SeverityKey FROM MonitorTransmittalComments WHERE SessionKey = @SessionKey;
SELECT SessionKey, CriteriaCodeKey, SelectedValue FROM MonitorSessionCriteria WHERE SessionKey = @SessionKey;
SELECT RequiredActionKey, SessionKey, CategoryKey, ActionText FROM MonitorRequiredActions WHERE SessionKey = @SessionKey;
SELECT SessionKey, CategoryKey, SeverityKey FROM MonitorFindings WHERE SessionKey = @SessionKey;
SELECT SessionCommentKey, SessionKey, Comment, SeverityKey FROM MonitorSessionComments WHERE SessionKey = @SessionKey;
SELECT InterviewResponseKey, SessionKey, InterviewQuestionKey, RespondentFirstName, RespondentLastName, ResponseText
FROM MonitorInterviewResponses WHERE SessionKey = @SessionKey;
