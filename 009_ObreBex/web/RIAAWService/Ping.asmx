<%@ WebService Language="C#" Class="ObreBex.WebServices.Ping" %>
