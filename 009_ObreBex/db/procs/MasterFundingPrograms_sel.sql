-- The master funding programs, under the names the client's MasterFundingProgram reads (EAPMasterFundingProgramKey, Description).
SELECT MasterFundingProgramKey AS EAPMasterFundingProgramKey, ProgramName AS Description, ProgramYear, ADMS_DevelopmentProgramKey
FROM MasterFundingPrograms ORDER BY ProgramYear, ProgramName;
