-- Sends a message to an agency (0: every agency).
INSERT INTO Messages (AgencyKey, dteMessage, Subject, Message) VALUES (@AgencyKey, @dteSent, @Subject, @MessageText);
