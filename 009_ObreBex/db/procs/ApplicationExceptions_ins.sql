-- Records an exception on an application.
INSERT INTO ApplicationExceptions (ApplicationKey, ExceptionCode, UserKey, AgencyKey, ExceptionReason, dteException)
VALUES (@ApplicationKey, @ExceptionCode, @UserKey, @AgencyKey, @ExceptionReason, datetime('now'));
