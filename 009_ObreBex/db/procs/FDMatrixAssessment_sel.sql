-- One matrix assessment: a row per life area with the threshold chosen, its points and note, and the life
-- area, threshold and criteria the matrix gives that threshold (the names the assessment screen shows).
SELECT a.FDMatrixAssessmentKey, a.ApplicationKey, a.AssessmentDate, a.Score, a.Description, a.AssessmentTypeKey,
       d.FDMatrixLifeAreaKey, d.FDMatrixThresholdKey, d.Points, d.Note, m.MatrixLifeAreaDescription,
       m.Description AS ThresholdDescription, m.CriteriaDescription
FROM FDMatrixAssessment a JOIN FDMatrixAssessmentDetails d ON d.FDMatrixAssessmentKey = a.FDMatrixAssessmentKey
LEFT JOIN FamilyDevelopmentSupportMatrix m ON m.FDMatrixThresholdKey = d.FDMatrixThresholdKey
WHERE a.FDMatrixAssessmentKey = @FDMatrixAssessmentKey ORDER BY d.FDMatrixLifeAreaKey;
