-- Keeps the claims-management (ADMS) user token of a user.
UPDATE Users SET ADMS_UserToken = @ADMS_UserToken WHERE UserKey = @UserKey;
