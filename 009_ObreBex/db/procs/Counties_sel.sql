SELECT CountyKey, CountyID, CountyName, CountyState FROM Counties WHERE CountyState = @CountyState ORDER BY CountyName;
