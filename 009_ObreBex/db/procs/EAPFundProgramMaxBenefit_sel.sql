-- The maximum benefit of a fund program's budget for an agency and program year.
SELECT f.MaxBenefitAmount
FROM EAPAFPFiscal f
JOIN EAPAgencyFundPrograms a ON a.EAPAFPKey = f.EAPAFPKey
WHERE a.AgencyKey = @AgencyKey AND f.EAPFPKey = @EAPFPKey AND f.ProgramYear = @ProgramYear;
