SELECT i.IneligiblePersonKey, i.AgencyKey, a.AgencyName, i.UserKey, i.SSN, i.FirstName, i.LastName, i.DOB, i.Reason, i.Ineligible
FROM IneligibleClients i LEFT JOIN Agency a ON a.AgencyKey = i.AgencyKey;
