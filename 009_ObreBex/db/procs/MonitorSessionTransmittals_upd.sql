UPDATE MonitorSessionTransmittals SET VendorPaidOnTime = @VendorPaidOnTime
WHERE SessionKey = @SessionKey AND TransmittalKey = @TransmittalKey;
