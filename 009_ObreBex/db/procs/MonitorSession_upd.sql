-- A monitoring session's header as the monitor edited it (a visit date of 1/1/1900 is none).
UPDATE MonitorSessions SET SessionTitle = @SessionTitle, SuggestedImprovements = @SuggestedImprovements,
    ResponseRequiredBy = @ResponseRequiredBy, DateOnSite = CASE WHEN date(@DateOnSite) > '1900-01-01' THEN @DateOnSite END
WHERE SessionKey = @SessionKey;
SELECT 'Monitoring session ' || @SessionKey || ' does not exist' AS "@ERROR" WHERE changes() = 0;
