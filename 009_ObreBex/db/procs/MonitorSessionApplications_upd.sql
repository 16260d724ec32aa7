UPDATE MonitorSessionApplications SET Income = @Income, MatrixPoints = @MatrixPoints
WHERE SessionKey = @SessionKey AND ApplicationKey = @ApplicationKey;
