SELECT DocumentEntityKey, EntityKey, EntityTypeKey, DocumentKey FROM DocumentEntities;
