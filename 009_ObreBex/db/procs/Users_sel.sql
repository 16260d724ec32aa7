-- The users of one agency (-1: all agencies), -1 for @UserKey gives every user. State users
-- (of an IsState agency) are listed with every agency, since they may act for any of them.
SELECT u.UserKey, u.AgencyKey, a.AgencyName, a.AAANmbr, u.FirstName, u.LastName, u.Login, u.PWD, u.Initials, u.Active,
       u.Email, u.FirstName || ' ' || u.LastName AS FullName, u.LastName || ', ' || u.FirstName AS FullNameReversed,
       u.Roles, a.IsState, u.DefaultLocationKey, u.OnlySingleLocation, p.ElectricAdder, p.ProgramCK, p.StatusCategoryKey,
       p.SummerFillCK, p.SummerCoolCK, p.CentralAppCK, p.MatrixAdder, p.MatrixAmountPer, a.dteFiscalStart,
       u.EAPMessagesViewedDate, a.ADMS_OrganizationKey, u.ADMS_UserToken, u.ADMS_WebServiceURL, u.ADMS_WebServiceAuthToken,
       u.CymeNia_RIAAWServices_SupportData_URL, u.UserPrograms, u.ProgramsUserHasRolesFor, u.IsEAPUser, u.UserRoleKeys
FROM Users u
JOIN Agency a ON a.AgencyKey = u.AgencyKey
LEFT JOIN EAPProgramSettings p
WHERE (@AgencyKey = -1 OR u.AgencyKey = @AgencyKey OR a.IsState = 1)
  AND (@UserKey = -1 OR u.UserKey = @UserKey)
ORDER BY u.LastName, u.FirstName;
