-- The entity types a document type can be filed under.
SELECT e.EntityTypeKey, e.EntityTypeName, d.IsRequired FROM DocumentTypeEntityTypes d JOIN EntityTypes e ON e.EntityTypeKey = d.EntityTypeKey
WHERE d.DocumentTypeKey = @DocumentTypeKey ORDER BY e.EntityTypeName;
