-- A comment keeps its key; a new one (key 0 or less) gets the next.
INSERT INTO MonitorApplicationComments (ApplicationCommentKey, SessionKey, ApplicationKey, Comment, SeverityKey)
VALUES (CASE WHEN @ApplicationCommentKey > 0 THEN @ApplicationCommentKey END, @SessionKey, @ApplicationKey, @Comment, @SeverityKey);
