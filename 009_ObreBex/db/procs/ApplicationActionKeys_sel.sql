-- The ApplicationActionKey values stored for one application (Actions.Save compares them with the posted rows).
SELECT ApplicationActionKey FROM ApplicationActions WHERE ApplicationKey = @ApplicationKey;
