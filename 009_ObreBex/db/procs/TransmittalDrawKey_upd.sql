-- The ADMS draw a transmittal's claims became.
UPDATE Transmittals SET ADMS_DrawKey = @ADMS_DrawKey WHERE TransmittalKey = @TransmittalKey;
