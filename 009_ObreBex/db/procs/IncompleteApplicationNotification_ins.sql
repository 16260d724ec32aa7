-- Queues the notification that tells an applicant the application is incomplete (message type: the
-- incomplete EAP status code), once per application while it is not sent.
INSERT INTO ApplicationNotifications (ApplicationKey, MessageTypeCK, dteCreated)
SELECT @ApplicationKey, 162, datetime('now', 'localtime')
WHERE NOT EXISTS (SELECT 1 FROM ApplicationNotifications WHERE ApplicationKey = @ApplicationKey AND MessageTypeCK = 162 AND dteSent IS NULL);
