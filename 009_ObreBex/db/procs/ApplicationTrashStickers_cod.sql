-- Saves one trash sticker row of an application.
-- A new row (key not above 0) is added and its key sent back in @TrashStickerKey; a stored row is replaced.
INSERT OR REPLACE INTO ApplicationTrashStickers (TrashStickerKey, ApplicationKey, StickerCount, BagCount, dteDisbursed, UniqueKey)
VALUES (CASE WHEN @TrashStickerKey > 0 THEN @TrashStickerKey END, @ApplicationKey, @StickerCount, @BagCount, @dteDisbursed, @UniqueKey);
SELECT last_insert_rowid() AS "@TrashStickerKey";
