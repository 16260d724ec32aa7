-- The households of a batch's claims whose account number and premise code (run together) are in
-- @AccountNmbrs ("acct+premise,..."), for a vendor's response that lacks them.
SELECT DISTINCT COALESCE(c.AccountNmbr, '') || COALESCE(c.PremiseCode, '') AS AccountNmbr, h.SSN, h.FirstName, h.LastName,
    a.HouseNmbr, a.Address1 AS Address, a.City
FROM Transmittals t
JOIN ApplicationClaims c ON c.TransmittalKey = t.TransmittalKey
JOIN Application a ON a.ApplicationKey = c.ApplicationKey
LEFT JOIN ApplicationMembers h ON h.ApplicationKey = a.ApplicationKey AND h.IsHOH = 1
WHERE t.AgencyKey = @AgencyKey AND t.BatchNmbr = @BatchNmbr
  AND instr(',' || @AccountNmbrs || ',', ',' || COALESCE(c.AccountNmbr, '') || COALESCE(c.PremiseCode, '') || ',') > 0;
