DELETE FROM DocumentTypeEntityTypes WHERE DocumentTypeEntityTypeKey = @DocumentTypeEntityTypeKey;
