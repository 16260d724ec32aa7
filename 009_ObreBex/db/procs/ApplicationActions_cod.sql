-- Saves one action of an application.
-- A new row (key not above 0) is added and its key sent back in @ApplicationActionKey; a stored row is replaced.
INSERT OR REPLACE INTO ApplicationActions (ApplicationActionKey, ApplicationKey, ActionKey, UserKey, dteAction, Notes, UniqueKey)
VALUES (CASE WHEN @ApplicationActionKey > 0 THEN @ApplicationActionKey END, @ApplicationKey, @ActionKey, @UserKey, @dteAction, @Notes, @UniqueKey);
SELECT last_insert_rowid() AS "@ApplicationActionKey";
