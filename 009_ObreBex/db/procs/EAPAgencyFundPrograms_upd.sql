-- Links the agency fund programs of a fund program and program year to a DMS line item (0 clears the link).
UPDATE EAPAgencyFundPrograms SET ProgramLineItemKey = NULLIF(@ProgramLineItemKey, 0)
WHERE EAPFPKey = @EAPFPKey AND EAPAFPKey IN (SELECT EAPAFPKey FROM EAPAFPFiscal WHERE ProgramYear = @ProgramYear);
