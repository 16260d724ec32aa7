-- One action plan.
SELECT * FROM FDActionPlan WHERE FDActionPlanKey = @FDActionPlanKey;
