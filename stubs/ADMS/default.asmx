<%@ WebService Language="C#" Class="ADMSDataService.Claims.RIAAClaimsProcessingService" %>
