-- Saves one note of an application.
-- A new row (key not above 0) is added and its key sent back in @ApplicationNoteKey; a stored row is replaced.
INSERT OR REPLACE INTO ApplicationNotes (ApplicationNoteKey, ApplicationKey, UserKey, dteNote, Topic, Notes, Internal, UniqueKey)
VALUES (CASE WHEN @ApplicationNoteKey > 0 THEN @ApplicationNoteKey END, @ApplicationKey, @UserKey, @dteNote, @Topic, @Notes, @Internal, @UniqueKey);
SELECT last_insert_rowid() AS "@ApplicationNoteKey";
