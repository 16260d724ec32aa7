SELECT EntityTypeKey, EntityTypeName FROM EntityTypes ORDER BY EntityTypeName;
