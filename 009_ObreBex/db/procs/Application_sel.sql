-- One application (-999 gives none: only the columns, for a new application).
SELECT * FROM Application WHERE ApplicationKey = @ApplicationKey;
