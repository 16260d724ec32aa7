SELECT TaxRateKey, TaxRate, dteEffective, dteEffectiveEndDate FROM TaxRates ORDER BY dteEffective;
