-- The notify letter utility: applications whose notification letter was printed are marked so.
UPDATE Application SET NotifyLetterPrinted = 1
WHERE COALESCE(NotifyLetterPrinted, 0) = 0 AND ApplicationKey IN (SELECT ApplicationKey FROM NotificationLetters);
