-- A transmittal taken back from fiscal (its ADMS draw retracted): not sent, no draw.
UPDATE Transmittals SET dteFiscal = NULL, ADMS_DrawKey = NULL WHERE TransmittalKey = @TransmittalKey AND dtePaid IS NULL;
SELECT 'Transmittal ' || @TransmittalKey || ' is paid or does not exist' AS "@ERROR" WHERE changes() = 0;
