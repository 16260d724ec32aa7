<%@ WebService Language="C#" Class="ObreBex.WebServices.Reports" %>
