<%@ WebService Language="C#" Class="EDCService.EDCSvc" %>
<%-- Stands in for the outside error-log service EDCSvc (see EDCSvc.cs). --%>
