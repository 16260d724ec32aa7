-- Every fund program, for the report and line-item screens.
SELECT p.EAPFPKey, p.FundName, p.FundName AS FundDescription, p.InternalID, p.AgencyKey, p.CalcMethod, p.IsActive
FROM EAPFundPrograms p ORDER BY p.FundName;
