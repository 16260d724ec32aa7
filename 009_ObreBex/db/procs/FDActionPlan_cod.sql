-- Saves an action plan; a key of 0 or less adds one, whose key comes back in @FDActionPlanKey.
INSERT OR REPLACE INTO FDActionPlan (FDActionPlanKey, ApplicationKey, ActionPlanDate, GoalNumber, RevisionNumber, FDMatrixLifeAreaKey,
    GoalThresholdNumber, InitialThresholdNumber)
VALUES (CASE WHEN @FDActionPlanKey > 0 THEN @FDActionPlanKey END, @ApplicationKey, @ActionPlanDate, @GoalNumber, @RevisionNumber,
    @FDMatrixLifeAreaKey, @GoalThresholdNumber, @InitialThresholdNumber);
SELECT last_insert_rowid() AS "@FDActionPlanKey";
