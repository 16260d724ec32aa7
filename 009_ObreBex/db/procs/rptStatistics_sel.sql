-- Client statistics of an agency for a date range and program year, of one fund program (-1: all):
-- applications taken (by application date), households served (claims in the range), their members
-- and benefits, and the air conditioner and fan counts the caller gives.
WITH apps AS (
  SELECT r.* FROM rptApplicants r WHERE (COALESCE(@AgencyKey, 0) <= 0 OR r.AgencyKey = @AgencyKey) AND (COALESCE(@ProgramYear, 0) <= 0 OR r.ProgramYear = @ProgramYear) AND (@StartDate IS NULL OR date(r.ApplicationDate) >= date(@StartDate)) AND (@EndDate IS NULL OR date(r.ApplicationDate) <= date(@EndDate))),
served AS (
  SELECT r.ApplicationKey, r.HouseholdSize, SUM(c.ClaimAmount) AS Amount, COUNT(*) AS Claims
  FROM rptApplicants r JOIN ApplicationClaims c ON c.ApplicationKey = r.ApplicationKey
  WHERE (COALESCE(@AgencyKey, 0) <= 0 OR r.AgencyKey = @AgencyKey) AND (COALESCE(@ProgramYear, 0) <= 0 OR r.ProgramYear = @ProgramYear) AND (@StartDate IS NULL OR date(c.dteClaim) >= date(@StartDate)) AND (@EndDate IS NULL OR date(c.dteClaim) <= date(@EndDate)) AND (COALESCE(@EAPFPKey, -1) <= 0 OR c.EAPFPKey = @EAPFPKey)
  GROUP BY r.ApplicationKey),
persons AS (
  SELECT m.* FROM ApplicationMembers m JOIN served s ON s.ApplicationKey = m.ApplicationKey)
SELECT 'Applications' AS Category, 'Taken' AS Item, (SELECT COUNT(*) FROM apps) AS Total
UNION ALL SELECT 'Applications', 'Approved', (SELECT COUNT(*) FROM apps WHERE EAPApplicationStatus IN (SELECT CodeKey FROM Codes WHERE CategoryKey = 29 AND CodeName = 'APP'))
UNION ALL SELECT 'Applications', 'Denied', (SELECT COUNT(*) FROM apps WHERE EAPApplicationStatus IN (SELECT CodeKey FROM Codes WHERE CategoryKey = 29 AND CodeName = 'DEN'))
UNION ALL SELECT 'Households', 'Served', (SELECT COUNT(*) FROM served)
UNION ALL SELECT 'Persons', 'In households served', (SELECT COUNT(*) FROM persons)
UNION ALL SELECT 'Persons', 'Elderly (60 and over)', (SELECT COUNT(*) FROM persons WHERE (julianday('now') - julianday(DOB)) / 365.25 >= 60)
UNION ALL SELECT 'Persons', 'Disabled', (SELECT COUNT(*) FROM persons WHERE Disabled = 1)
UNION ALL SELECT 'Persons', 'Children under 6', (SELECT COUNT(*) FROM persons WHERE (julianday('now') - julianday(DOB)) / 365.25 < 6)
UNION ALL SELECT 'Benefits', 'Claims', (SELECT COALESCE(SUM(Claims), 0) FROM served)
UNION ALL SELECT 'Benefits', 'Amount', (SELECT COALESCE(SUM(Amount), 0) FROM served)
UNION ALL SELECT 'Air conditioners', 'Distributed', COALESCE(@DistributeAC, 0)
UNION ALL SELECT 'Air conditioners', 'Donated', COALESCE(@DonateAC, 0)
UNION ALL SELECT 'Air conditioners', 'Purchased', COALESCE(@PurchAC, 0)
UNION ALL SELECT 'Air conditioners', 'Inventory remaining', COALESCE(@InvRemainAC, 0)
UNION ALL SELECT 'Fans', 'Distributed', COALESCE(@DistributeFan, 0)
UNION ALL SELECT 'Fans', 'Donated', COALESCE(@DonateFan, 0)
UNION ALL SELECT 'Fans', 'Purchased', COALESCE(@PurchFan, 0)
UNION ALL SELECT 'Fans', 'Inventory remaining', COALESCE(@InvRemainFan, 0);
