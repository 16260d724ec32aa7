SELECT z.ZipCode, z.City, z.State, z.CountyKey, c.CountyName FROM ZipCodes z LEFT JOIN Counties c ON c.CountyKey = z.CountyKey
ORDER BY z.ZipCode;
