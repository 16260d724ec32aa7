<%@ WebService Language="C#" Class="ADMSDataService.Claims.RIAAClaimsProcessingService" %>
<%-- Stands in for the outside ADMS claims-processing service (see RIAAClaimsProcessingService.cs). --%>
