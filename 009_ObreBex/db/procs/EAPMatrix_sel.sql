-- The points matrix of every program year (the client adds the PointAward of its own calculation).
SELECT EAPMatrixKey, EAPProgramYear, MatrixInternalId, MatrixCategoryDesc, Factors, Sequence, PointValue,
       AmountPer, BenefitAmount
FROM EAPMatrix ORDER BY EAPProgramYear, Sequence;
