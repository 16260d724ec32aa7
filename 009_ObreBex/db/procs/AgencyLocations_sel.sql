-- The locations of one agency (-1: all agencies), -1 for @AgencyLocationKey gives them all.
SELECT l.AgencyLocationKey, l.AgencyKey, l.LocationDesc, l.MainLocationKey, l.IsActive
FROM AgencyLocations l
WHERE (@AgencyKey = -1 OR l.AgencyKey = @AgencyKey)
  AND (@AgencyLocationKey = -1 OR l.AgencyLocationKey = @AgencyLocationKey)
ORDER BY l.LocationDesc;
