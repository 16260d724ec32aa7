-- The comments, required actions, findings and interview responses of a session, before the saved
-- ones are written again.
DELETE FROM MonitorApplicationComments WHERE SessionKey = @SessionKey;
DELETE FROM MonitorTransmittalComments WHERE SessionKey = @SessionKey;
DELETE FROM MonitorRequiredActions WHERE SessionKey = @SessionKey;
DELETE FROM MonitorFindings WHERE SessionKey = @SessionKey;
DELETE FROM MonitorSessionComments WHERE SessionKey = @SessionKey;
DELETE FROM MonitorInterviewResponses WHERE SessionKey = @SessionKey;
