-- @Result: 1 when the stored application carries @VersionGUID, 0 when it was saved again since, -1 when it is not stored.
SELECT CASE WHEN NOT EXISTS (SELECT 1 FROM Application WHERE ApplicationKey = @ApplicationKey) THEN -1
            WHEN EXISTS (SELECT 1 FROM Application WHERE ApplicationKey = @ApplicationKey AND upper(VersionGUID) = upper(@VersionGUID)) THEN 1
            ELSE 0 END AS "@Result";
