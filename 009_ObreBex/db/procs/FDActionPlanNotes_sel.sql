-- The notes of an action plan with the name of the user who wrote each.
SELECT n.FDActionPlanNoteKey, n.FDActionPlanKey, n.NoteDate, n.Narrative, n.UserKey, u.FirstName || ' ' || u.LastName AS InputUserName
FROM FDActionPlanNotes n LEFT JOIN Users u ON u.UserKey = n.UserKey
WHERE n.FDActionPlanKey = @FDActionPlanKey ORDER BY n.NoteDate, n.FDActionPlanNoteKey;
