-- Removes one row of an application's points matrix.
DELETE FROM ApplicationMatrix WHERE ApplicationKey = @ApplicationKey AND MatrixInternalId = @MatrixInternalId;
