<%@ WebService Language="C#" Class="ObreBex.WebServices.SupportData" %>
