-- A transmittal (or moratorium) run: the approved claims of the agency not yet on a transmittal,
-- not denied, of the funds chosen (all with @SelectAll), of one vendor (0: all) and dated up to
-- @EndClaimDate (NULL: any) get the agency's next batch number, one transmittal per vendor numbered
-- mmddyyyy and the vendor key in four digits (a number some transmittal already has gets -2, -3 ...
-- after it). A moratorium run takes the zero-amount claims, a transmittal run the others. The batch
-- becomes the agency's last; @BatchNmbr comes back; @ClaimCount is the number of claims sent.
SELECT COALESCE(MAX(BatchNmbr), 0) + 1 AS "@BatchNmbr" FROM Transmittals WHERE AgencyKey = @AgencyKey;
INSERT INTO Transmittals (TransmittalNmbr, AgencyKey, EAPVendorKey, dteTransmittal, BatchNmbr, IsMoratorium, UserKey)
SELECT n.Nmbr || CASE WHEN n.Taken = 0 THEN '' ELSE '-' || (n.Taken + 1) END, @AgencyKey, n.EAPVendorKey,
    datetime('now', 'localtime'), @BatchNmbr, @IsMoratorium, @UserKey
FROM (SELECT v.Nmbr, v.EAPVendorKey, (SELECT COUNT(*) FROM Transmittals t
        WHERE t.TransmittalNmbr = v.Nmbr OR t.TransmittalNmbr GLOB v.Nmbr || '-*') AS Taken
FROM (SELECT strftime('%m%d%Y', 'now', 'localtime') || substr('0000' || c.EAPVendorKey, -4) AS Nmbr, c.EAPVendorKey
FROM ApplicationClaims c JOIN Application a ON a.ApplicationKey = c.ApplicationKey
WHERE a.AgencyKey = @AgencyKey AND c.TransmittalKey IS NULL AND c.EVClaimDenialKey IS NULL AND c.HVClaimDenialKey IS NULL
  AND a.EAPApplicationStatus IN (SELECT CodeKey FROM Codes WHERE CategoryKey = 29 AND CodeName = 'APP')
  AND CASE WHEN @IsMoratorium = 1 THEN COALESCE(c.ClaimAmount, 0) = 0 ELSE COALESCE(c.ClaimAmount, 0) <> 0 END
  AND (@SelectAll = 1 OR instr(',' || replace(@Selected, ' ', '') || ',', ',' || c.EAPFPKey || ',') > 0)
  AND (COALESCE(@EAPVendorKey, 0) = 0 OR c.EAPVendorKey = @EAPVendorKey)
  AND (@EndClaimDate IS NULL OR date(c.dteClaim) <= date(@EndClaimDate))
GROUP BY c.EAPVendorKey) v) n;
UPDATE ApplicationClaims SET TransmittalKey = (SELECT t.TransmittalKey FROM Transmittals t
    WHERE t.AgencyKey = @AgencyKey AND t.BatchNmbr = @BatchNmbr AND t.EAPVendorKey = ApplicationClaims.EAPVendorKey)
WHERE ClaimKey IN (SELECT c.ClaimKey FROM ApplicationClaims c JOIN Application a ON a.ApplicationKey = c.ApplicationKey
WHERE a.AgencyKey = @AgencyKey AND c.TransmittalKey IS NULL AND c.EVClaimDenialKey IS NULL AND c.HVClaimDenialKey IS NULL
  AND a.EAPApplicationStatus IN (SELECT CodeKey FROM Codes WHERE CategoryKey = 29 AND CodeName = 'APP')
  AND CASE WHEN @IsMoratorium = 1 THEN COALESCE(c.ClaimAmount, 0) = 0 ELSE COALESCE(c.ClaimAmount, 0) <> 0 END
  AND (@SelectAll = 1 OR instr(',' || replace(@Selected, ' ', '') || ',', ',' || c.EAPFPKey || ',') > 0)
  AND (COALESCE(@EAPVendorKey, 0) = 0 OR c.EAPVendorKey = @EAPVendorKey)
  AND (@EndClaimDate IS NULL OR date(c.dteClaim) <= date(@EndClaimDate)));
SELECT changes() AS "@ClaimCount";
UPDATE Agency SET LastBatchNmbr = @BatchNmbr WHERE AgencyKey = @AgencyKey AND @ClaimCount > 0;
