-- Saves one link of a document to an entity.
UPDATE DocumentEntities SET EntityKey = @EntityKey, EntityTypeKey = @EntityTypeKey, DocumentKey = @DocumentKey WHERE DocumentEntityKey = @DocumentEntityKey;
INSERT INTO DocumentEntities (EntityKey, EntityTypeKey, DocumentKey) SELECT @EntityKey, @EntityTypeKey, @DocumentKey
WHERE COALESCE(@DocumentEntityKey, 0) = 0 OR NOT EXISTS (SELECT 1 FROM DocumentEntities WHERE DocumentEntityKey = @DocumentEntityKey);
SELECT last_insert_rowid() AS "@DocumentEntityKey" WHERE changes() = 1;
