SELECT * FROM ApplicationReferrals
WHERE ApplicationKey = @ApplicationKey AND (COALESCE(@ApplicationReferralKey, 0) = 0 OR ApplicationReferralKey = @ApplicationReferralKey);
