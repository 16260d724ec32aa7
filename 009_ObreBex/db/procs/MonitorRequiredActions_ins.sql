INSERT INTO MonitorRequiredActions (RequiredActionKey, SessionKey, CategoryKey, ActionText)
VALUES (CASE WHEN @RequiredActionKey > 0 THEN @RequiredActionKey END, @SessionKey, @CategoryKey, @ActionText);
