-- Saves one user (a new one when @UserKey is 0); the role keys follow the role codes in @Roles.
UPDATE Users SET AgencyKey = @AgencyKey, FirstName = @FirstName, LastName = @LastName, Login = @Login, PWD = @PWD, Initials = @Initials, Active = @Active, Email = @Email, Roles = @Roles, UserPrograms = @UserPrograms, ProgramsUserHasRolesFor = @ProgramsUserHasRolesFor, DefaultLocationKey = @DefaultLocationKey, OnlySingleLocation = @OnlySingleLocation, IsEAPUser = @IsEAPUser WHERE UserKey = @UserKey;
INSERT INTO Users (AgencyKey, FirstName, LastName, Login, PWD, Initials, Active, Email, Roles, UserPrograms, ProgramsUserHasRolesFor, DefaultLocationKey, OnlySingleLocation, IsEAPUser) SELECT @AgencyKey, @FirstName, @LastName, @Login, @PWD, @Initials, @Active, @Email, @Roles, @UserPrograms, @ProgramsUserHasRolesFor, @DefaultLocationKey, @OnlySingleLocation, @IsEAPUser
WHERE COALESCE(@UserKey, 0) = 0 OR NOT EXISTS (SELECT 1 FROM Users WHERE UserKey = @UserKey);
SELECT last_insert_rowid() AS "@UserKey" WHERE changes() = 1;
-- A new user has no messages left to read from before.
UPDATE Users SET EAPMessagesViewedDate = datetime('now') WHERE UserKey = @UserKey AND EAPMessagesViewedDate IS NULL;
-- A new user reaches ADMS at the address, and with the application token, the other users have.
UPDATE Users SET ADMS_WebServiceURL = (SELECT o.ADMS_WebServiceURL FROM Users o WHERE o.ADMS_WebServiceURL IS NOT NULL ORDER BY o.UserKey LIMIT 1),
    ADMS_WebServiceAuthToken = (SELECT o.ADMS_WebServiceAuthToken FROM Users o WHERE o.ADMS_WebServiceURL IS NOT NULL ORDER BY o.UserKey LIMIT 1)
WHERE UserKey = @UserKey AND ADMS_WebServiceURL IS NULL;
UPDATE Users SET UserRoleKeys = (SELECT group_concat(SecurityRoleKey, ',') FROM SecurityRoles
    WHERE (',' || COALESCE(Users.Roles, '') || ',') LIKE ('%,' || RoleCode || ',%'))
WHERE UserKey = @UserKey;
