-- Records that a user viewed the SSNs of an application.
INSERT INTO SSNViewingLog (UserKey, ApplicationKey, dteApplication, HohSSN, MemberSSNs, dteViewed)
VALUES (@UserKey, @ApplicationKey, @dteApplication, @HohSSN, @MemberSSNs, datetime('now', 'localtime'));
