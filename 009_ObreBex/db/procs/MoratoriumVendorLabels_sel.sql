-- Mailing labels of the vendors MoratoriumVendorList_sel lists.
SELECT v.VendorName, COALESCE(v.ContactName, '') AS ContactName, v.Address1, v.City || ', ' || v.State || ' ' || v.ZipCode AS CityStateZip
FROM EAPVendor v
WHERE v.EAPVendorKey IN (SELECT t.EAPVendorKey FROM Transmittals t
    WHERE t.AgencyKey = @AgencyKey AND COALESCE(t.IsMoratorium, 0) = 1 AND (COALESCE(@BatchNmbr, 0) = 0 OR t.BatchNmbr = @BatchNmbr))
ORDER BY CASE WHEN @SortOrder = 'VendorCode' THEN v.VendorCode ELSE v.VendorName END, v.VendorName;
