-- The goals of an action plan (the narrative also as GoalNarrative).
SELECT FDActionPlanGoalKey, FDActionPlanKey, GoalDurationNumber, GoalLetter, Narrative, Narrative AS GoalNarrative, TargetDate, CompletedDate
FROM FDActionPlanGoals WHERE FDActionPlanKey = @FDActionPlanKey ORDER BY GoalLetter, FDActionPlanGoalKey;
