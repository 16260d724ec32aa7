SELECT DocumentTypeKey, DocumentTypeName, IsActive FROM DocumentTypes ORDER BY DocumentTypeName;
