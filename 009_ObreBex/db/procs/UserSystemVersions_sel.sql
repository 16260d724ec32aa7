-- The Windows and .NET versions a user's computer last reported.
SELECT UserKey, WindowsVersion, FrameworkVersions, dteUpdated FROM UserSystemVersions WHERE UserKey = @UserKey;
