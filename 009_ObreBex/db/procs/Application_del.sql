-- Deletes an application with all its parts.
DELETE FROM ApplicationMemberIncomeTypes WHERE AppMemberKey IN (SELECT AppMemberKey FROM ApplicationMembers WHERE ApplicationKey = @ApplicationKey);
DELETE FROM ApplicationMemberIncomeDetails WHERE AppMemberKey IN (SELECT AppMemberKey FROM ApplicationMembers WHERE ApplicationKey = @ApplicationKey);
DELETE FROM MembertoAgencyRelationships WHERE ApplicationKey = @ApplicationKey;
DELETE FROM ApplicationMembers WHERE ApplicationKey = @ApplicationKey;
DELETE FROM ApplicationNotes WHERE ApplicationKey = @ApplicationKey;
DELETE FROM ApplicationActions WHERE ApplicationKey = @ApplicationKey;
DELETE FROM ApplicationClaims WHERE ApplicationKey = @ApplicationKey;
DELETE FROM ApplicationReferrals WHERE ApplicationKey = @ApplicationKey;
DELETE FROM ApplicationTrashStickers WHERE ApplicationKey = @ApplicationKey;
DELETE FROM ApplicationMatrix WHERE ApplicationKey = @ApplicationKey;
DELETE FROM ApplicationWarnings WHERE ApplicationKey = @ApplicationKey;
DELETE FROM FDActionPlanGoals WHERE FDActionPlanKey IN (SELECT FDActionPlanKey FROM FDActionPlan WHERE ApplicationKey = @ApplicationKey);
DELETE FROM FDActionPlanNotes WHERE FDActionPlanKey IN (SELECT FDActionPlanKey FROM FDActionPlan WHERE ApplicationKey = @ApplicationKey);
DELETE FROM FDActionPlan WHERE ApplicationKey = @ApplicationKey;
DELETE FROM FDMatrixAssessmentDetails WHERE FDMatrixAssessmentKey IN (SELECT FDMatrixAssessmentKey FROM FDMatrixAssessment WHERE ApplicationKey = @ApplicationKey);
DELETE FROM FDMatrixAssessment WHERE ApplicationKey = @ApplicationKey;
DELETE FROM Application WHERE ApplicationKey = @ApplicationKey;
