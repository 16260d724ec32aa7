<%@ WebService Language="C#" Class="ObreBex.WebServices.DLL" %>
