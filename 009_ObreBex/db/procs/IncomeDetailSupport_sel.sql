-- The lookups an application carries: income periods, income codes (category 7), mobile carriers.
SELECT IncomePeriodKey, PeriodDesc, Multiplier FROM IncomePeriods ORDER BY IncomePeriodKey;
SELECT CodeKey, CodeName, CodeDescription, InternalID, ListOrder FROM Codes WHERE CategoryKey = 7 ORDER BY ListOrder;
SELECT SMSCarrierKey, CarrierName, EmailDomain AS CarrierGateway FROM MobileCarriers ORDER BY CarrierName;
