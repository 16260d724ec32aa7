-- Saves one life area of a matrix assessment; a key of 0 or less starts a new assessment, whose key comes
-- back in @FDMatrixAssessmentKey.
INSERT OR REPLACE INTO FDMatrixAssessment (FDMatrixAssessmentKey, ApplicationKey, AssessmentDate, Score, Description, AssessmentTypeKey)
VALUES (CASE WHEN @FDMatrixAssessmentKey > 0 THEN @FDMatrixAssessmentKey END, @ApplicationKey, @AssessmentDate, @Score, @Description, @AssessmentTypeKey);
SELECT last_insert_rowid() AS "@FDMatrixAssessmentKey";
INSERT OR REPLACE INTO FDMatrixAssessmentDetails (FDMatrixAssessmentKey, FDMatrixLifeAreaKey, FDMatrixThresholdKey, Points, Note)
VALUES (@FDMatrixAssessmentKey, @FDMatrixLifeAreaKey, @FDMatrixThresholdKey, @Points, @Note);
