-- The score sheet comparing up to four matrix assessments (unused keys 0): the assessments; the heading of
-- each of the four columns (the assessment's date and type); then, for each assessment, the column it
-- prints in (ColumnDetailNumber 1 to 4) and a row per life area with its threshold and points (0 for an
-- area not scored), ordered by column and life area as the screen lines them up.
SELECT a.FDMatrixAssessmentKey, r.HOHName, a.AssessmentDate, a.Description AS Assessment, a.Score
FROM FDMatrixAssessment a
JOIN rptApplicants r ON r.ApplicationKey = a.ApplicationKey
WHERE a.FDMatrixAssessmentKey IN (@MatrixAssessmentKey1, @MatrixAssessmentKey2, @MatrixAssessmentKey3, @MatrixAssessmentKey4)
ORDER BY a.AssessmentDate;
SELECT
    (SELECT strftime('%m/%d/%Y', a.AssessmentDate) || ' ' || COALESCE(c.CodeDescription, '') FROM FDMatrixAssessment a
        LEFT JOIN Codes c ON c.CodeKey = a.AssessmentTypeKey WHERE a.FDMatrixAssessmentKey = @MatrixAssessmentKey1) AS Column2,
    (SELECT strftime('%m/%d/%Y', a.AssessmentDate) || ' ' || COALESCE(c.CodeDescription, '') FROM FDMatrixAssessment a
        LEFT JOIN Codes c ON c.CodeKey = a.AssessmentTypeKey WHERE a.FDMatrixAssessmentKey = @MatrixAssessmentKey2) AS Column3,
    (SELECT strftime('%m/%d/%Y', a.AssessmentDate) || ' ' || COALESCE(c.CodeDescription, '') FROM FDMatrixAssessment a
        LEFT JOIN Codes c ON c.CodeKey = a.AssessmentTypeKey WHERE a.FDMatrixAssessmentKey = @MatrixAssessmentKey3) AS Column4,
    (SELECT strftime('%m/%d/%Y', a.AssessmentDate) || ' ' || COALESCE(c.CodeDescription, '') FROM FDMatrixAssessment a
        LEFT JOIN Codes c ON c.CodeKey = a.AssessmentTypeKey WHERE a.FDMatrixAssessmentKey = @MatrixAssessmentKey4) AS Column5;
SELECT k.ColumnDetailNumber, l.MatrixLifeAreaDescription, t.Description AS ThresholdDescription, COALESCE(d.Points, 0) AS Points
FROM (SELECT 1 AS ColumnDetailNumber, @MatrixAssessmentKey1 AS FDMatrixAssessmentKey UNION ALL SELECT 2, @MatrixAssessmentKey2
      UNION ALL SELECT 3, @MatrixAssessmentKey3 UNION ALL SELECT 4, @MatrixAssessmentKey4) k
JOIN FDMatrixAssessment a ON a.FDMatrixAssessmentKey = k.FDMatrixAssessmentKey
CROSS JOIN (SELECT DISTINCT FDMatrixLifeAreaKey, MatrixLifeAreaDescription FROM FamilyDevelopmentSupportMatrix) l
LEFT JOIN FDMatrixAssessmentDetails d ON d.FDMatrixAssessmentKey = a.FDMatrixAssessmentKey AND d.FDMatrixLifeAreaKey = l.FDMatrixLifeAreaKey
LEFT JOIN FamilyDevelopmentSupportMatrix t ON t.FDMatrixThresholdKey = d.FDMatrixThresholdKey
ORDER BY k.ColumnDetailNumber, l.FDMatrixLifeAreaKey;
