SELECT CalcMethod, CalcDescription FROM CalculationMethods ORDER BY CalcMethod;
