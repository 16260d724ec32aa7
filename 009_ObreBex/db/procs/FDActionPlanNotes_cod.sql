-- Saves a note of an action plan; a key of 0 or less adds one.
INSERT OR REPLACE INTO FDActionPlanNotes (FDActionPlanNoteKey, FDActionPlanKey, NoteDate, Narrative, UserKey)
VALUES (CASE WHEN @FDActionPlanNoteKey > 0 THEN @FDActionPlanNoteKey END, @FDActionPlanKey, @NoteDate, @Narrative, @UserKey);
