-- The dates an agency took applications enrolled in a vendor-sponsored program, newest first.
SELECT DISTINCT date(ApplicationDate) AS DatePulled FROM rptApplicants
WHERE AgencyKey = @AgencyKey AND VendorSponsoredProgramKey IS NOT NULL ORDER BY DatePulled DESC;
