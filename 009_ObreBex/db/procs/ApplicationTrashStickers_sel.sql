SELECT * FROM ApplicationTrashStickers
WHERE ApplicationKey = @ApplicationKey AND (COALESCE(@TrashStickerKey, 0) = 0 OR TrashStickerKey = @TrashStickerKey);
