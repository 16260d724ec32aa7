-- Queues a notification of message type @MessageTypeCK for an agency.
INSERT INTO Notifications (ADMS_DrawKey, TransmittalKeyList, ApplicationKeyList, MessageTypeCK, AgencyKey, ProgramYear, dteCreated)
VALUES (@ADMS_DrawKey, @TransmittalKeyList, @ApplicationKeyList, @MessageTypeCK, @AgencyKey, @ProgramYear, datetime('now'));
