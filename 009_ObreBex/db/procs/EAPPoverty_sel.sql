-- Guideline rows, 0 for @PovertyKey gives every row still in force on or after @dteEffective.
SELECT PovertyKey, Amount, PerPerson, dteEffective, EffectiveDateString, dteEffectiveEndDate
FROM EAPPoverty
WHERE (COALESCE(@PovertyKey, 0) = 0 AND dteEffectiveEndDate >= @dteEffective) OR PovertyKey = @PovertyKey
ORDER BY dteEffective;
