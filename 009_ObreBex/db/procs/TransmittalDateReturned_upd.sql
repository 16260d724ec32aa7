-- The date a transmittal came back from its vendor (NULL clears it).
UPDATE Transmittals SET DateReturnedFromVendor = @DateReturned WHERE TransmittalKey = @TransmittalKey;
