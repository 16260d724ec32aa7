-- Saves one code of a category (a new one when @CodeKey is 0).
UPDATE Codes SET CategoryKey = @CategoryKey, CodeName = @CodeName, CodeDescription = @CodeDescription, InternalID = @InternalID, ListOrder = @ListOrder, IsActive = @IsActive WHERE CodeKey = @CodeKey;
INSERT INTO Codes (CategoryKey, CodeName, CodeDescription, InternalID, ListOrder, IsActive) SELECT @CategoryKey, @CodeName, @CodeDescription, @InternalID, @ListOrder, @IsActive
WHERE COALESCE(@CodeKey, 0) = 0 OR NOT EXISTS (SELECT 1 FROM Codes WHERE CodeKey = @CodeKey);
SELECT last_insert_rowid() AS "@CodeKey" WHERE changes() = 1;
