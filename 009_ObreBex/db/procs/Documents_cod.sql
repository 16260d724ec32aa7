-- Saves one document's record.
UPDATE Documents SET DocumentTypeKey = @DocumentTypeKey, EntityKey = @EntityKey, DocumentName = @DocumentName, RelativeStoragePath = @RelativeStoragePath, FileName = @FileName, dteAdded = @dteAdded WHERE DocumentKey = @DocumentKey;
INSERT INTO Documents (DocumentTypeKey, EntityKey, DocumentName, RelativeStoragePath, FileName, dteAdded) SELECT @DocumentTypeKey, @EntityKey, @DocumentName, @RelativeStoragePath, @FileName, @dteAdded
WHERE COALESCE(@DocumentKey, 0) = 0 OR NOT EXISTS (SELECT 1 FROM Documents WHERE DocumentKey = @DocumentKey);
SELECT last_insert_rowid() AS "@DocumentKey" WHERE changes() = 1;
