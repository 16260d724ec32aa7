-- The counties an agency serves (all agencies when @AgencyKey is 0 or less), keyed by their first column.
SELECT c.CountyKey, ac.AgencyKey, c.CountyName, c.CountyState
FROM AgencyCounties ac
JOIN Counties c ON c.CountyKey = ac.CountyKey
WHERE c.CountyState = @CountyState AND (@AgencyKey <= 0 OR ac.AgencyKey = @AgencyKey)
ORDER BY c.CountyName;
