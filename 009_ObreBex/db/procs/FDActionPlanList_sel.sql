-- The action plans of an application, each with its life area's name.
SELECT p.*, (SELECT m.MatrixLifeAreaDescription FROM FamilyDevelopmentSupportMatrix m WHERE m.FDMatrixLifeAreaKey = p.FDMatrixLifeAreaKey
    LIMIT 1) AS MatrixLifeAreaDescription
FROM FDActionPlan p WHERE p.ApplicationKey = @ApplicationKey ORDER BY p.ActionPlanDate, p.FDActionPlanKey;
