<%@ WebService Language="C#" Class="EDCService.EDCSvc" %>
