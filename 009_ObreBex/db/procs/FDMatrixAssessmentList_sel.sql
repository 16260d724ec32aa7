-- The family development matrix assessments of an application.
SELECT FDMatrixAssessmentKey, ApplicationKey, AssessmentDate, Score, Description, AssessmentTypeKey
FROM FDMatrixAssessment WHERE ApplicationKey = @ApplicationKey ORDER BY AssessmentDate, FDMatrixAssessmentKey;
