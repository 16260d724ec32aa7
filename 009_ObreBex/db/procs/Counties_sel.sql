SELECT CountyKey, CountyID, CountyName, CountyState, RegionalDifferenceAdder FROM Counties WHERE CountyState = @CountyState ORDER BY CountyName;
