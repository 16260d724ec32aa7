-- The vendor's sponsored program of the program year with the places still open (RemainingParticipation).
SELECT v.VendorSponsoredProgramKey, v.EAPVendorKey, v.ProgramName, v.ProgramYear, v.MaxParticipation,
       v.MaxParticipation - (SELECT COUNT(*) FROM Application a WHERE a.VendorSponsoredProgramKey = v.VendorSponsoredProgramKey
                             AND a.ProgramYear = v.ProgramYear) AS RemainingParticipation
FROM VendorSponsoredPrograms v
WHERE v.EAPVendorKey = @EAPVendorKey AND v.ProgramYear = @ProgramYear AND v.IsActive = 1;
