-- Removes one referral.
DELETE FROM ApplicationReferrals WHERE ApplicationReferralKey = @ApplicationReferralKey;
