-- Keeps the Windows and .NET versions a user's computer reports.
INSERT OR REPLACE INTO UserSystemVersions (UserKey, WindowsVersion, FrameworkVersions, dteUpdated)
VALUES (@UserKey, @WindowsVersion, @FrameworkVersions, datetime('now'));
