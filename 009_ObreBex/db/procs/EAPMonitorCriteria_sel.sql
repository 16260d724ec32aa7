-- The criteria a monitoring session pulls applications by (description as the Sessions screen
-- shows it, default value, multiple choice),
-- then their possible values: "All" (-1) for each, the agency's locations, the application statuses
-- and the heating fuels.
SELECT CriteriaCodeKey, CriteriaDescription AS DisplayDescr, DefaultValue, AllowMultiSelect, ListOrder FROM MonitorCriteria ORDER BY ListOrder;
SELECT CriteriaCodeKey, -1 AS Value, 'All' AS DisplayValue, 0 AS ListOrder FROM MonitorCriteria
UNION ALL SELECT 1, AgencyLocationKey, LocationDesc, 1 FROM AgencyLocations WHERE AgencyKey = @AgencyKey
UNION ALL SELECT 2, CodeKey, CodeDescription, 1 FROM Codes WHERE CategoryKey = 29
UNION ALL SELECT 3, CodeKey, CodeDescription, 1 FROM Codes WHERE CategoryKey = 5
ORDER BY 1, 4, 3;
