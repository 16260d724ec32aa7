-- Every code with its category's description. The category comes first and the code key third:
-- the codes screen (018 VariousCodesSupport) keys its rows on columns 0 and 2.
SELECT c.CategoryKey, g.CategoryDesc, c.CodeKey, c.CodeName, c.CodeDescription, c.InternalID, c.ListOrder,
       0 AS IsDefault, c.IsActive
FROM Codes c LEFT JOIN CodeCategories g ON g.CategoryKey = c.CategoryKey
ORDER BY c.CategoryKey, c.ListOrder;
