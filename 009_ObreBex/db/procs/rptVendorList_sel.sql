-- The agency's active vendors (its own and the shared ones) of one type (-1: all) and fuel (0: all,
-- 1 electric, 2 heating fuel, 3 bulk fuel) with claims in one batch (0: all), by code or by name.
SELECT v.VendorCode, v.VendorName, v.Address1, v.City, v.State, v.ZipCode, v.ContactName,
    v.BusinessArea || ' ' || v.BusinessNmbr AS Phone, v.VendorTypeName
FROM EAPVendor v
WHERE (v.AgencyKey = 0 OR v.AgencyKey = @AgencyKey) AND v.IsActive = 1
  AND (COALESCE(@VendorTypeCK, -1) <= 0 OR v.VendorTypeCK = @VendorTypeCK)
  AND (COALESCE(@FuelType, 0) = 0 OR (@FuelType = 1 AND v.IsElectric = 1) OR (@FuelType = 2 AND v.IsHeatingFuel = 1)
       OR (@FuelType = 3 AND v.IsBulkFuel = 1))
  AND (COALESCE(@BatchNumber, 0) <= 0 OR v.EAPVendorKey IN (SELECT c.EAPVendorKey FROM Transmittals t
       JOIN ApplicationClaims c ON c.TransmittalKey = t.TransmittalKey WHERE t.AgencyKey = @AgencyKey AND t.BatchNmbr = @BatchNumber))
ORDER BY CASE WHEN @SortOrder = 'VendorCode' THEN v.VendorCode ELSE v.VendorName END;
