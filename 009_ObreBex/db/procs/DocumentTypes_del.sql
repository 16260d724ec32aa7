-- Removes a document type and its entity types.
DELETE FROM DocumentTypeEntityTypes WHERE DocumentTypeKey = @DocumentTypeKey;
DELETE FROM DocumentTypes WHERE DocumentTypeKey = @DocumentTypeKey;
