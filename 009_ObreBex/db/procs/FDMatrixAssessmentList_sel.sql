-- The family development matrix assessments of an application, each with its type's name.
SELECT FDMatrixAssessmentKey, ApplicationKey, AssessmentDate, Score, Description, AssessmentTypeKey,
    (SELECT CodeDescription FROM Codes WHERE CodeKey = AssessmentTypeKey) AS AssessmentType
FROM FDMatrixAssessment WHERE ApplicationKey = @ApplicationKey ORDER BY AssessmentDate, FDMatrixAssessmentKey;
