-- Deletes a goal of an action plan.
DELETE FROM FDActionPlanGoals WHERE FDActionPlanGoalKey = @FDActionPlanGoalKey;
