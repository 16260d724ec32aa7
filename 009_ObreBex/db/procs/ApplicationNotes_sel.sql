SELECT * FROM ApplicationNotes
WHERE ApplicationKey = @ApplicationKey AND (COALESCE(@ApplicationNoteKey, 0) = 0 OR ApplicationNoteKey = @ApplicationNoteKey);
