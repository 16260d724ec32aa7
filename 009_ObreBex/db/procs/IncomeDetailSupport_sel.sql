-- The lookups an application carries: income periods, income codes (category 7), mobile carriers.
SELECT IncomeFrequencyTypeKey, FrequencyDesc, FrequencyName FROM IncomePeriods ORDER BY IncomeFrequencyTypeKey;
SELECT CodeKey, CodeName, CodeDescription, InternalID, ListOrder FROM Codes WHERE CategoryKey = 7 ORDER BY ListOrder;
SELECT SMSCarrierKey, CarrierName, EmailDomain AS CarrierGateway FROM MobileCarriers ORDER BY CarrierName;
