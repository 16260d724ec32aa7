-- The restricted SSNs an agency sees: every agency's list is restricted for everyone.
SELECT RestrictedSSNKey, AgencyKey, SSN FROM RestrictedSSN ORDER BY SSN;
