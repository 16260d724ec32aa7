-- The dates the agency's transmittals were paid on, newest first.
SELECT DISTINCT dtePaid FROM Transmittals WHERE AgencyKey = @AgencyKey AND dtePaid IS NOT NULL ORDER BY dtePaid DESC;
