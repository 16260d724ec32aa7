-- Sends a message to an agency (0: every agency; the client sends -1 for every agency).
INSERT INTO Messages (AgencyKey, FromUserKey, dteMessage, dteExpire, Subject, Message) VALUES (CASE WHEN @AgencyKey < 0 THEN 0 ELSE @AgencyKey END, @UserKey, @dteSent, @dteExpire, @Subject, @MessageText);
