-- The vendor-sponsored programs open to an agency, with the places still free.
SELECT p.VendorSponsoredProgramKey, p.EAPVendorKey, v.VendorName, p.ProgramName, p.ProgramYear, p.MaxParticipation,
       p.MaxParticipation - (SELECT COUNT(*) FROM Application ap WHERE ap.VendorSponsoredProgramKey = p.VendorSponsoredProgramKey
                                                                   AND ap.ProgramYear = p.ProgramYear) AS RemainingParticipation,
       a.AgencyKey, a.Sequence, p.IsActive
FROM AgencyVendorSponsoredPrograms a
JOIN VendorSponsoredPrograms p ON p.VendorSponsoredProgramKey = a.VendorSponsoredProgramKey
JOIN EAPVendor v ON v.EAPVendorKey = p.EAPVendorKey
WHERE a.AgencyKey = @AgencyKey
ORDER BY a.Sequence;
