Option Strict Off
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace pmswebservice
    
    ''' <summary>
    ''' These delegates live in the pmswebservice namespace. Code in com.telsavia must qualify or
    ''' import that namespace to name them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub AcceptGuidDetailCompletedEventHandler(ByVal sender As Object, ByVal e As AcceptGuidDetailCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub CheckAndSetGuidCompletedEventHandler(ByVal sender As Object, ByVal e As CheckAndSetGuidCompletedEventArgs)
    
End Namespace
