-- The vendor key comes first: the vendors screen (006 VendorSource) keys its rows on column 0; the name is
-- column 3, which Applicant List By Vendor (026) reads as the report's heading.
-- The vendors an agency uses (its own and the state-wide ones, AgencyKey 0), 0 or -1 for @EAPVendorKey
-- and '' for @VendorCode leave those filters off.
SELECT v.EAPVendorKey, v.AgencyKey, v.VendorCode, v.VendorName, v.Address1, v.Address2, v.City, v.State, v.ZipCode, v.Zip4, v.CountyState, v.CountyName,
       v.ContactName, v.EmailAddress, v.VendorTypeName, v.VendorTypeDesc, v.BusinessArea, v.BusinessNmbr, v.BusinessExt,
       v.TollFreeArea, v.TollFreeNmbr, v.TollFreeExt, v.FaxArea, v.FaxNmbr, v.FaxExt, v.FileHeaderCompanyCode,
       v.BatchHeaderSourceCode, v.BatchHeaderAgencyCode, v.BatchFooterSourceCode, v.BatchFooterAgencyCode,
       v.PaymentDetailSourceCode, v.PaymentDetailAgencyCode, v.VendorTypeCK, v.County,
       v.IsElectric, v.IsHeatingFuel, v.IsBulkFuel, v.IsActive, v.DoesElectronicTransmittals, v.GroupTransmittals,
       v.EAPVendorMasterKey, v.AccountNumberMask, v.PremiseMask
FROM EAPVendor v
WHERE (@AgencyKey <= 0 OR v.AgencyKey IN (0, @AgencyKey))
  AND (COALESCE(@EAPVendorKey, 0) <= 0 OR v.EAPVendorKey = @EAPVendorKey)
  AND (COALESCE(@VendorCode, '') = '' OR v.VendorCode = @VendorCode)
ORDER BY v.VendorName;
