-- The documents filed for an entity.
SELECT d.DocumentKey, d.DocumentTypeKey, t.DocumentTypeName, d.EntityKey, d.DocumentName, d.RelativeStoragePath, d.FileName, d.dteAdded
FROM Documents d LEFT JOIN DocumentTypes t ON t.DocumentTypeKey = d.DocumentTypeKey
WHERE d.EntityKey = @EntityKey ORDER BY d.dteAdded;
