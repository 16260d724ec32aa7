-- Saves one referral of an application.
-- A new row (key not above 0) is added and its key sent back in @ApplicationReferralKey; a stored row is replaced.
INSERT OR REPLACE INTO ApplicationReferrals (ApplicationReferralKey, ApplicationKey, ReferralCK, dteReferral, Notes, UniqueKey)
VALUES (CASE WHEN @ApplicationReferralKey > 0 THEN @ApplicationReferralKey END, @ApplicationKey, @ReferralCK, @dteReferral, @Notes, @UniqueKey);
SELECT last_insert_rowid() AS "@ApplicationReferralKey";
