-- Copies a document type with its entity types under a new name; the new key is the result.
INSERT INTO DocumentTypes (DocumentTypeName, IsActive) SELECT @DocumentTypeName, IsActive FROM DocumentTypes WHERE DocumentTypeKey = @DocumentTypeKey;
SELECT last_insert_rowid() AS "@NewDocumentTypeKey" WHERE changes() = 1;
INSERT INTO DocumentTypeEntityTypes (DocumentTypeKey, EntityTypeKey, IsRequired)
SELECT @NewDocumentTypeKey, EntityTypeKey, IsRequired FROM DocumentTypeEntityTypes WHERE DocumentTypeKey = @DocumentTypeKey AND @NewDocumentTypeKey IS NOT NULL;
