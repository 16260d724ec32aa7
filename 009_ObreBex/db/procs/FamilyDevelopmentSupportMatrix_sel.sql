SELECT FDMatrixThresholdKey, FDMatrixLifeAreaKey AS FDMatrixLifeAreKey, MatrixLifeAreaDescription, Description AS ThresholdDescription,
    CriteriaDescription, Points FROM FamilyDevelopmentSupportMatrix
ORDER BY FDMatrixLifeAreaKey, Points DESC;
