-- Deletes an action plan with its goals and notes.
DELETE FROM FDActionPlanGoals WHERE FDActionPlanKey = @FDActionPlanKey;
DELETE FROM FDActionPlanNotes WHERE FDActionPlanKey = @FDActionPlanKey;
DELETE FROM FDActionPlan WHERE FDActionPlanKey = @FDActionPlanKey;
