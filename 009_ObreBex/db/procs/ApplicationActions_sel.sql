SELECT aa.ApplicationActionKey, aa.ApplicationKey, aa.ActionKey, a.ActionDescription, aa.UserKey, aa.dteAction, aa.Notes, aa.UniqueKey
FROM ApplicationActions aa LEFT JOIN AgencyActions a ON a.ActionKey = aa.ActionKey
WHERE aa.ApplicationKey = @ApplicationKey;
