-- One matrix assessment: a row per life area with the threshold chosen, its points and note.
SELECT a.FDMatrixAssessmentKey, a.ApplicationKey, a.AssessmentDate, a.Score, a.Description, a.AssessmentTypeKey,
       d.FDMatrixLifeAreaKey, d.FDMatrixThresholdKey, d.Points, d.Note
FROM FDMatrixAssessment a JOIN FDMatrixAssessmentDetails d ON d.FDMatrixAssessmentKey = a.FDMatrixAssessmentKey
WHERE a.FDMatrixAssessmentKey = @FDMatrixAssessmentKey ORDER BY d.FDMatrixLifeAreaKey;
