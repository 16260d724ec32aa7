-- Deletes a matrix assessment.
DELETE FROM FDMatrixAssessmentDetails WHERE FDMatrixAssessmentKey = @FDMatrixAssessmentKey;
DELETE FROM FDMatrixAssessment WHERE FDMatrixAssessmentKey = @FDMatrixAssessmentKey;
