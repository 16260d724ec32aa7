-- The transmittals of @TransmittalKeys ("1,2") sent to fiscal today.
UPDATE Transmittals SET dteFiscal = date('now', 'localtime') || ' 00:00:00'
WHERE instr(',' || replace(@TransmittalKeys, ' ', '') || ',', ',' || TransmittalKey || ',') > 0 AND dteFiscal IS NULL;
