Option Strict Off
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace RIAAPing
    
    '''<summary>
    '''getPingCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub getPingCompletedEventHandler(ByVal sender As Object, ByVal e As getPingCompletedEventArgs)
    
End Namespace
