-- The messages for an agency: its own and the state-wide ones (AgencyKey 0), newest first.
SELECT MessageKey, AgencyKey, dteMessage, Subject, Message FROM Messages
WHERE AgencyKey IN (0, @AgencyKey) ORDER BY dteMessage DESC;
