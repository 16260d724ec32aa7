INSERT INTO MonitorSessionComments (SessionCommentKey, SessionKey, Comment, SeverityKey)
VALUES (CASE WHEN @SessionCommentKey > 0 THEN @SessionCommentKey END, @SessionKey, @Comment, @SeverityKey);
