SELECT ProgramYear, StartDate, EndDate FROM ProgramYears ORDER BY ProgramYear;
