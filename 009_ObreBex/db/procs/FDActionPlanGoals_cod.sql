-- Saves a goal of an action plan; a key of 0 or less adds one.
INSERT OR REPLACE INTO FDActionPlanGoals (FDActionPlanGoalKey, FDActionPlanKey, GoalDurationNumber, GoalLetter, Narrative, TargetDate, CompletedDate)
VALUES (CASE WHEN @FDActionPlanGoalKey > 0 THEN @FDActionPlanGoalKey END, @FDActionPlanKey, @GoalDurationNumber, @GoalLetter, @Narrative,
    @TargetDate, @CompletedDate);
