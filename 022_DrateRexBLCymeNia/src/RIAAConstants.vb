Imports System.Deployment.Application
Imports System.Web.Security
Imports System.Web.Mail
Imports System.Web

''' <summary>
''' Accesible Constants from
''' </summary>
Module RIAAConstants
    Public Const RIAAGUID As String = "{58528C5F-D916-41C8-8E96-79A1C339A1E4}"
    Public Const ERRDELIMITER As Integer = 198

    ''' <summary>
    ''' Always throws: a marked business-rule error becomes an ApplicationException, and
    ''' anything else is rethrown.
    ''' </summary>
    Friend Sub ResolveError(ByRef ex As Exception)
        Dim _System_Message As String
        Dim _Logical_Message As String
        Dim _chr As Char
        Dim _first As Integer
        _System_Message = ex.Message
        _chr = Chr(ERRDELIMITER)
        'evaluamos si es un error lógico con el caracter de filtro personalizado
        _first = _System_Message.IndexOf(Chr(ERRDELIMITER))
        If _first <> -1 Then
            'si es un error lógico llevamos de la mano la info
            Dim _last As Integer = _System_Message.LastIndexOf(_chr)
            If _last = _first Then _last = _System_Message.Length
            _Logical_Message = _System_Message.Substring(_first + 1, _last - (_first + 1))
            Throw New ApplicationException(_Logical_Message)
        Else 'Se trata de un error del Sistema
            Throw ex
        End If
    End Sub
End Module
