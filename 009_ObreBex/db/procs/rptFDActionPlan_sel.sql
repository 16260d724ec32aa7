-- One family development action plan with its goals.
SELECT r.HOHName, p.ActionPlanDate, p.GoalNumber, p.RevisionNumber, p.FDMatrixLifeAreaKey, p.InitialThresholdNumber,
    p.GoalThresholdNumber, g.GoalLetter, g.GoalDurationNumber, g.Narrative, g.TargetDate, g.CompletedDate
FROM FDActionPlan p
JOIN rptApplicants r ON r.ApplicationKey = p.ApplicationKey
LEFT JOIN FDActionPlanGoals g ON g.FDActionPlanKey = p.FDActionPlanKey
WHERE p.FDActionPlanKey = @ActionPlanKey
ORDER BY g.GoalLetter;
