-- The text of an error number a procedure returned (DAC.resolveErrorCode).
SELECT COALESCE((SELECT ErrorDesc FROM ErrorCode WHERE ErrorNmbr = @ErrorNmbr), 'Error ' || @ErrorNmbr) AS "@ErrorDesc";
