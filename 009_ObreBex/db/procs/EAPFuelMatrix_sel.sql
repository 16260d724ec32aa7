SELECT EAPFuelMatrixKey, EAPProgramYear, HeatFuelCK, FuelDesc, MinimumMembers, MaximumMembers, MinimumIncome,
       MaximumIncome, BenefitAmount
FROM EAPFuelMatrix ORDER BY EAPProgramYear, HeatFuelCK, MinimumMembers;
