<%@ Application Language="C#" Inherits="ObreBex.WebServices.GlobalApplication" %>
