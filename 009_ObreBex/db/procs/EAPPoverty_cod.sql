-- Saves one poverty guideline (a new one when @PovertyKey is 0 or NULL). Each guideline is in
-- force until the day before the next one starts; the last one has no end (6/6/2079).
UPDATE EAPPoverty SET Amount = @Amount, PerPerson = @PerPerson, dteEffective = @dteEffective WHERE PovertyKey = @PovertyKey;
INSERT INTO EAPPoverty (Amount, PerPerson, dteEffective) SELECT @Amount, @PerPerson, @dteEffective
WHERE COALESCE(@PovertyKey, 0) = 0 OR NOT EXISTS (SELECT 1 FROM EAPPoverty WHERE PovertyKey = @PovertyKey);
UPDATE EAPPoverty SET
    EffectiveDateString = CAST(strftime('%m', dteEffective) AS INT) || '/' || CAST(strftime('%d', dteEffective) AS INT) || '/' || strftime('%Y', dteEffective),
    dteEffectiveEndDate = COALESCE((SELECT datetime(MIN(n.dteEffective), '-1 day') FROM EAPPoverty n WHERE n.dteEffective > EAPPoverty.dteEffective),
                                   '2079-06-06 00:00:00');
