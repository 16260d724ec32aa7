-- The goals of an action plan (the narrative also as GoalNarrative). A date not given is sent as 1/1/1900, the
-- date SQL Server keeps for an empty datetime (the screen shows it blank); the first select, which returns no
-- row, gives the columns their declared types.
SELECT FDActionPlanGoalKey, FDActionPlanKey, GoalDurationNumber, GoalLetter, Narrative, Narrative AS GoalNarrative, TargetDate, CompletedDate
FROM FDActionPlanGoals WHERE 0
UNION ALL
SELECT FDActionPlanGoalKey, FDActionPlanKey, GoalDurationNumber, GoalLetter, Narrative, Narrative, COALESCE(TargetDate, '1900-01-01 00:00:00'),
    COALESCE(CompletedDate, '1900-01-01 00:00:00')
FROM FDActionPlanGoals WHERE FDActionPlanKey = @FDActionPlanKey ORDER BY GoalLetter, FDActionPlanGoalKey;
