SELECT FDMatrixThresholdKey, FDMatrixLifeAreaKey, Description, Points FROM FamilyDevelopmentSupportMatrix
ORDER BY FDMatrixLifeAreaKey, Points DESC;
