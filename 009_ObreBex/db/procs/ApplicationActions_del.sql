-- Removes one action.
DELETE FROM ApplicationActions WHERE ApplicationActionKey = @ApplicationActionKey;
