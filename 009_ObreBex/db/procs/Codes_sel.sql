SELECT CodeKey, CategoryKey, CodeName, CodeDescription, InternalID, ListOrder, IsActive FROM Codes ORDER BY CategoryKey, ListOrder;
