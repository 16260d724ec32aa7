-- Deletes a note of an action plan.
DELETE FROM FDActionPlanNotes WHERE FDActionPlanNoteKey = @FDActionPlanNoteKey;
