-- The transmittals of @TransmittalKeys ("1,2") and their claims paid on @dtePaid.
UPDATE Transmittals SET dtePaid = @dtePaid
WHERE instr(',' || replace(@TransmittalKeys, ' ', '') || ',', ',' || TransmittalKey || ',') > 0;
UPDATE ApplicationClaims SET dtePaid = @dtePaid
WHERE instr(',' || replace(@TransmittalKeys, ' ', '') || ',', ',' || TransmittalKey || ',') > 0;
