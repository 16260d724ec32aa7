-- The configuration row RIAAInit reads: license, county label, users allowed and active users.
SELECT l.License, l.CountyLabel, l.ActiveUsersAllowed, u.ActiveUserCount
FROM RIAALicense l, (SELECT COUNT(*) AS ActiveUserCount FROM Users WHERE Active = 1) u;
