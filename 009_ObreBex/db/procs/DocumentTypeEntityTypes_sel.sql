SELECT DocumentTypeEntityTypeKey, DocumentTypeKey, EntityTypeKey, IsRequired FROM DocumentTypeEntityTypes
WHERE COALESCE(@DocumentTypeKey, 0) = 0 OR DocumentTypeKey = @DocumentTypeKey;
