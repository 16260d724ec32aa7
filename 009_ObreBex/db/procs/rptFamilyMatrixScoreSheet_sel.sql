-- The score sheet comparing up to four matrix assessments (unused keys 0): the assessments, then a
-- row per life area with the points each assessment gave it.
SELECT a.FDMatrixAssessmentKey, r.HOHName, a.AssessmentDate, a.Description AS Assessment, a.Score
FROM FDMatrixAssessment a
JOIN rptApplicants r ON r.ApplicationKey = a.ApplicationKey
WHERE a.FDMatrixAssessmentKey IN (@MatrixAssessmentKey1, @MatrixAssessmentKey2, @MatrixAssessmentKey3, @MatrixAssessmentKey4)
ORDER BY a.AssessmentDate;
SELECT d.FDMatrixLifeAreaKey,
    MAX(CASE WHEN d.FDMatrixAssessmentKey = @MatrixAssessmentKey1 THEN d.Points END) AS Assessment1Points,
    MAX(CASE WHEN d.FDMatrixAssessmentKey = @MatrixAssessmentKey2 THEN d.Points END) AS Assessment2Points,
    MAX(CASE WHEN d.FDMatrixAssessmentKey = @MatrixAssessmentKey3 THEN d.Points END) AS Assessment3Points,
    MAX(CASE WHEN d.FDMatrixAssessmentKey = @MatrixAssessmentKey4 THEN d.Points END) AS Assessment4Points
FROM FDMatrixAssessmentDetails d
WHERE d.FDMatrixAssessmentKey IN (@MatrixAssessmentKey1, @MatrixAssessmentKey2, @MatrixAssessmentKey3, @MatrixAssessmentKey4)
GROUP BY d.FDMatrixLifeAreaKey
ORDER BY d.FDMatrixLifeAreaKey;
