-- The master vendors a vendor can belong to.
SELECT EAPVendorMasterKey, MasterVendorName FROM EAPVendorMaster ORDER BY EAPVendorMasterKey;
