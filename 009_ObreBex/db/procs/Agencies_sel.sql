-- One agency, or every agency when @AgencyKey is -1, with the matrix adder of the program settings
-- (the main window gives it to a state user acting for the agency).
SELECT a.AgencyKey, a.AAANmbr, a.AgencyName, a.FedID, a.IsState, a.HouseNmbr, a.Address1, a.Address2, a.City, a.State,
       a.ZipCode, a.Zip4, a.CountyKey, c.CountyName, a.PhoneArea, a.PhoneNmbr, a.PhoneExt, a.MainLocationKey,
       l.LocationDesc, a.dteFiscalStart, a.ShowDetailedTransmittals, a.PrintSSNOnTransmittals, a.EAPContact,
       a.LastApplicationKey, a.LastBatchNmbr, a.GroupTransmittals, a.ADMS_OrganizationKey, a.EnableNotifications,
       a.EnforceBudget, a.AppealToPerson, a.CurrentProgramYear, a.MatrixPoints, p.MatrixAdder
FROM Agency a
LEFT JOIN Counties c ON c.CountyKey = a.CountyKey
LEFT JOIN AgencyLocations l ON l.AgencyLocationKey = a.MainLocationKey
LEFT JOIN EAPProgramSettings p
WHERE @AgencyKey = -1 OR a.AgencyKey = @AgencyKey
ORDER BY a.AgencyName;
