-- Saves one entity type of a document type.
UPDATE DocumentTypeEntityTypes SET DocumentTypeKey = @DocumentTypeKey, EntityTypeKey = @EntityTypeKey, IsRequired = @IsRequired WHERE DocumentTypeEntityTypeKey = @DocumentTypeEntityTypeKey;
INSERT INTO DocumentTypeEntityTypes (DocumentTypeKey, EntityTypeKey, IsRequired) SELECT @DocumentTypeKey, @EntityTypeKey, @IsRequired
WHERE COALESCE(@DocumentTypeEntityTypeKey, 0) = 0 OR NOT EXISTS (SELECT 1 FROM DocumentTypeEntityTypes WHERE DocumentTypeEntityTypeKey = @DocumentTypeEntityTypeKey);
SELECT last_insert_rowid() AS "@DocumentTypeEntityTypeKey" WHERE changes() = 1;
