Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace pmswebservice
    
    ''' <summary>
    ''' Each delegate here is the handler shape for one service call's completion event, and its
    ''' second parameter names that call's own event-args type. Changing a signature breaks every
    ''' handler attached to that event. The GeneratedCodeAttribute marks this file as produced from
    ''' the service description, so regenerating the web reference replaces hand edits.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub GateServerDateCompletedEventHandler(ByVal sender As Object, ByVal e As GateServerDateCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub GateServerMsgCompletedEventHandler(ByVal sender As Object, ByVal e As GateServerMsgCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub GateServerErrorCompletedEventHandler(ByVal sender As Object, ByVal e As GateServerErrorCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub VerifyLICnoCompletedEventHandler(ByVal sender As Object, ByVal e As VerifyLICnoCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub ReNewGuidNoCompletedEventHandler(ByVal sender As Object, ByVal e As ReNewGuidNoCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub jkUploadFileOnServerCompletedEventHandler(ByVal sender As Object, ByVal e As jkUploadFileOnServerCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub JKUpdateExtraInfoByLicnoCompletedEventHandler(ByVal sender As Object, ByVal e As JKUpdateExtraInfoByLicnoCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub JKGetExtraInfoByLicnoCompletedEventHandler(ByVal sender As Object, ByVal e As JKGetExtraInfoByLicnoCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub VerifySoftwareUpdateCompletedEventHandler(ByVal sender As Object, ByVal e As VerifySoftwareUpdateCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub CheckAndSetGuidMultiUserWithGstnoPatchCompletedEventHandler(ByVal sender As Object, ByVal e As CheckAndSetGuidMultiUserWithGstnoPatchCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub CheckAndSetGuidMultiUserWithGstnoCompletedEventHandler(ByVal sender As Object, ByVal e As CheckAndSetGuidMultiUserWithGstnoCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub CheckAndSetGuidMultiUserCompletedEventHandler(ByVal sender As Object, ByVal e As CheckAndSetGuidMultiUserCompletedEventArgs)
    
End Namespace
