SELECT MasterFundingProgramKey, ProgramName, ProgramYear, ADMS_DevelopmentProgramKey FROM MasterFundingPrograms ORDER BY ProgramYear, ProgramName;
