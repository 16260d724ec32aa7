Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ADMS.Claims
    
    '''<summary>
    '''AuthorizeUserCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub AuthorizeUserCompletedEventHandler(ByVal sender As Object, ByVal e As AuthorizeUserCompletedEventArgs)
    
    '''<summary>
    '''GetAvailableRiaaEapAwardsCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetAvailableRiaaEapAwardsCompletedEventHandler(ByVal sender As Object, ByVal e As GetAvailableRiaaEapAwardsCompletedEventArgs)
    
    '''<summary>
    '''GetAwardInfoForRIAACompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetAwardInfoForRIAACompletedEventHandler(ByVal sender As Object, ByVal e As GetAwardInfoForRIAACompletedEventArgs)
    
    '''<summary>
    '''GetAwardListForRIAACompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetAwardListForRIAACompletedEventHandler(ByVal sender As Object, ByVal e As GetAwardListForRIAACompletedEventArgs)
    
    '''<summary>
    '''GetDrawCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetDrawCompletedEventHandler(ByVal sender As Object, ByVal e As GetDrawCompletedEventArgs)
    
    '''<summary>
    '''GetLineItemByProgramLineItemKeyForRIAACompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetLineItemByProgramLineItemKeyForRIAACompletedEventHandler(ByVal sender As Object, ByVal e As GetLineItemByProgramLineItemKeyForRIAACompletedEventArgs)
    
    '''<summary>
    '''GetLineItemsAndBudgetDetailsForRIAACompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetLineItemsAndBudgetDetailsForRIAACompletedEventHandler(ByVal sender As Object, ByVal e As GetLineItemsAndBudgetDetailsForRIAACompletedEventArgs)
    
    '''<summary>
    '''GetLineItemsByProgramKeyForRIAACompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetLineItemsByProgramKeyForRIAACompletedEventHandler(ByVal sender As Object, ByVal e As GetLineItemsByProgramKeyForRIAACompletedEventArgs)
    
    '''<summary>
    '''RetractTransmittalCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub RetractTransmittalCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    '''<summary>
    '''SaveClaimCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub SaveClaimCompletedEventHandler(ByVal sender As Object, ByVal e As SaveClaimCompletedEventArgs)
    
    '''<summary>
    '''SubmitClaimCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub SubmitClaimCompletedEventHandler(ByVal sender As Object, ByVal e As SubmitClaimCompletedEventArgs)
    
    '''<summary>
    '''TestResponseCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub TestResponseCompletedEventHandler(ByVal sender As Object, ByVal e As TestResponseCompletedEventArgs)
    
    '''<summary>
    '''VerifyApplicationAuthorizationCompletedEventArgs が完了するとき発生します。
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub VerifyApplicationAuthorizationCompletedEventHandler(ByVal sender As Object, ByVal e As VerifyApplicationAuthorizationCompletedEventArgs)
    
End Namespace
