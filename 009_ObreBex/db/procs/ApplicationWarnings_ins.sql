-- Keeps a broken rule (warning) an application was saved with.
INSERT INTO ApplicationWarnings (ApplicationKey, RuleDesc, dteWarning) VALUES (@ApplicationKey, @RuleDesc, datetime('now', 'localtime'));
