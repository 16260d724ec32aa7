-- Removes one trash sticker row.
DELETE FROM ApplicationTrashStickers WHERE TrashStickerKey = @TrashStickerKey;
