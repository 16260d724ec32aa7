INSERT INTO MonitorTransmittalComments (TransmittalCommentKey, SessionKey, TransmittalKey, Comment, SeverityKey)
VALUES (CASE WHEN @TransmittalCommentKey > 0 THEN @TransmittalCommentKey END, @SessionKey, @TransmittalKey, @Comment, @SeverityKey);
