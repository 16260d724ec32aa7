-- The applicant gets no more notifications: the e-mail and text opt-ins are cleared, queued messages dropped.
UPDATE Application SET OptInEmail = 0, OptInSMS = 0 WHERE ApplicationKey = @ApplicationKey;
DELETE FROM ApplicationNotifications WHERE ApplicationKey = @ApplicationKey AND dteSent IS NULL;
