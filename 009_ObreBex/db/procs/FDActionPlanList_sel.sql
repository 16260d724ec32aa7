-- The action plans of an application.
SELECT * FROM FDActionPlan WHERE ApplicationKey = @ApplicationKey ORDER BY ActionPlanDate, FDActionPlanKey;
