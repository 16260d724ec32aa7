-- One family development matrix assessment: a row per life area with the threshold given, its
-- points and note.
SELECT a.FDMatrixAssessmentKey, r.HOHName, a.AssessmentDate, a.Description AS Assessment, a.Score, d.FDMatrixLifeAreaKey,
    t.Description AS Threshold, d.Points, d.Note
FROM FDMatrixAssessment a
JOIN rptApplicants r ON r.ApplicationKey = a.ApplicationKey
JOIN FDMatrixAssessmentDetails d ON d.FDMatrixAssessmentKey = a.FDMatrixAssessmentKey
LEFT JOIN FamilyDevelopmentSupportMatrix t ON t.FDMatrixThresholdKey = d.FDMatrixThresholdKey
WHERE a.FDMatrixAssessmentKey = @MatrixAssessmentKey
ORDER BY d.FDMatrixLifeAreaKey;
