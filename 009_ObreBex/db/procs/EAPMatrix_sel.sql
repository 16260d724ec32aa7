SELECT EAPMatrixKey, EAPProgramYear, MatrixInternalId, MatrixCategoryDesc, Factors, Sequence, PointValue, PointAward,
       AmountPer, BenefitAmount
FROM EAPMatrix ORDER BY EAPProgramYear, Sequence;
