-- Sends a message to an agency (0: every agency).
INSERT INTO Messages (AgencyKey, FromUserKey, dteMessage, dteExpire, Subject, Message) VALUES (@AgencyKey, @UserKey, @dteSent, @dteExpire, @Subject, @MessageText);
