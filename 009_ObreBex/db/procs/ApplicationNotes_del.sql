-- Removes one note.
DELETE FROM ApplicationNotes WHERE ApplicationNoteKey = @ApplicationNoteKey;
