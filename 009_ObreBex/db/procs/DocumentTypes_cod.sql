-- Saves one document type.
UPDATE DocumentTypes SET DocumentTypeName = @DocumentTypeName, IsActive = @IsActive WHERE DocumentTypeKey = @DocumentTypeKey;
INSERT INTO DocumentTypes (DocumentTypeName, IsActive) SELECT @DocumentTypeName, @IsActive
WHERE COALESCE(@DocumentTypeKey, 0) = 0 OR NOT EXISTS (SELECT 1 FROM DocumentTypes WHERE DocumentTypeKey = @DocumentTypeKey);
SELECT last_insert_rowid() AS "@DocumentTypeKey" WHERE changes() = 1;
