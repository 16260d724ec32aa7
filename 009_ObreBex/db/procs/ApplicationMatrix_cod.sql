-- Saves one row of an application's points matrix (CurrentMatrix): its award and benefit per matrix item.
DELETE FROM ApplicationMatrix WHERE ApplicationKey = @ApplicationKey AND MatrixInternalId = @MatrixInternalId;
INSERT INTO ApplicationMatrix (ApplicationKey, MatrixInternalId, PointValue, PointAward, BenefitAmount)
VALUES (@ApplicationKey, @MatrixInternalId, @PointValue, @PointAward, @BenefitAmount);
