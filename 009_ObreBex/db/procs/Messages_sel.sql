-- The messages for an agency: its own and the state-wide ones (AgencyKey 0), newest first, under
-- the names the client reads (001 Messages.Fields).
SELECT m.MessageKey AS EAPMessageKey, m.AgencyKey AS ToAgencyKey, a.AgencyName AS Agency, m.FromUserKey,
    u.FirstName || ' ' || u.LastName AS UserFullName, m.dteMessage AS dteSent, m.dteExpire, m.Subject, m.Message AS MessageText
FROM Messages m LEFT JOIN Agency a ON a.AgencyKey = m.AgencyKey LEFT JOIN Users u ON u.UserKey = m.FromUserKey
WHERE m.AgencyKey IN (0, @AgencyKey) ORDER BY m.dteMessage DESC;
