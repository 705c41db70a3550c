Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace pmswebservice
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="ServiceSoap", [Namespace]:="http://tempuri.org/")>  _
    Partial Public Class Service
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Sub New()
            ' The base SoapHttpClientProtocol constructor runs first and sets up the proxy's
            ' default protocol state. The Url assignment below then replaces whatever endpoint the
            ' base holds.
            MyBase.New
            ' The endpoint is read from the appSettings of the running executable's own config
            ' file, looked up by this exact key; ConfigurationUserLevel.None means no per-user
            ' file is merged in. The file is opened on every construction, so an edited value
            ' takes effect for the next Service created, not for existing ones. If the key is
            ' absent, Settings returns Nothing and reading Value throws NullReferenceException, so
            ' no Service can be built without it. Callers may still set Url afterward to point a
            ' single instance elsewhere.
            Me.Url = System.Configuration.ConfigurationManager.OpenExeConfiguration(System.Configuration.ConfigurationUserLevel.None).AppSettings.Settings("PmsGuidSourceNet4_pmswebservice_Service").Value
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CheckAndSetGuidMultiUserWithGstno", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CheckAndSetGuidMultiUserWithGstno(ByVal RegNo As String, ByVal HDSignature As String, ByVal MobNo As String, ByVal EmailID As String, ByVal Gstno As String, ByRef check As String, ByVal Cnode As Integer, ByVal CreatGid As Boolean, ByVal WithGstno As Boolean) As String
            ' Invoke serializes this array by position against the method's own parameter list, so
            ' the nine values must stay in signature order. Reordering them would send each value
            ' under the wrong element name. Because check is ByRef, its current value goes out in
            ' the request and the server's value comes back in the result array.
            Dim results() As Object = Me.Invoke("CheckAndSetGuidMultiUserWithGstno", New Object() {RegNo, HDSignature, MobNo, EmailID, Gstno, check, Cnode, CreatGid, WithGstno})
            ' Invoke returns the return value at index 0, followed by each ByRef parameter in
            ' declaration order. That puts check, the only ByRef parameter, at index 1. Without
            ' this assignment the caller's variable would keep the value it sent rather than the
            ' server's.
            check = CType(results(1),String)
            ' CType on a Nothing element yields Nothing rather than throwing, so this function can
            ' return Nothing as well as a string.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GateServerError", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GateServerError() As String
            ' New Object(-1) {} is a zero-length array (upper bound -1), matching the empty
            ' parameter list. The request body carries only the wrapper element named by the
            ' SoapDocumentMethod attribute.
            Dim results() As Object = Me.Invoke("GateServerError", New Object(-1) {})
            ' With no ByRef parameters, the result array holds only the return value, which sits
            ' at index 0.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GateServerMsg", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GateServerMsg() As String
            ' Same shape as GateServerError: an empty argument array, with the request told apart
            ' only by its SOAP action and element name.
            Dim results() As Object = Me.Invoke("GateServerMsg", New Object(-1) {})
            ' A SOAP fault from the server surfaces as a SoapException thrown out of Invoke, so
            ' this line runs only when a normal reply arrived.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AcceptGuidDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AcceptGuidDetail(ByVal param() As String) As String
            ' The String array is wrapped as the single element of a new Object array. Passed
            ' directly, param would be accepted as the argument list itself through array
            ' covariance. Each string would then count as a separate argument, and the call would
            ' no longer match the one-parameter method.
            Dim results() As Object = Me.Invoke("AcceptGuidDetail", New Object() {param})
            ' The reply is handed back unexamined, so any success or error text in it must be
            ' interpreted by the caller.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/VerifySoftwareUpdate", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function VerifySoftwareUpdate(ByVal guid As String) As String
            ' Like every method here, this call blocks the calling thread until the reply arrives.
            ' If the protocol's Timeout elapses first, a WebException is thrown instead.
            Dim results() As Object = Me.Invoke("VerifySoftwareUpdate", New Object() {guid})
            ' The single string reply is taken from index 0 of the result array.
            Return CType(results(0),String)
        End Function
    End Class
    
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
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class AcceptGuidDetailCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the raw result array supplied when the asynchronous call finishes, with the reply
        ''' string at index 0. The field is never exposed directly, so every read goes through
        ''' Result and its error check.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend limits construction to this assembly: handlers receive instances but cannot
        ''' create their own. The exception, cancelled and userState arguments record how the call
        ''' ended and which caller started it.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base class stores the three completion values that Error, Cancelled and
            ' UserState later return and that RaiseExceptionIfNecessary checks.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' If the call failed, RaiseExceptionIfNecessary throws a TargetInvocationException
                ' whose InnerException is the original error. If it was cancelled, it throws
                ' InvalidOperationException. Either way the array is never indexed for a call that
                ' did not complete, so handlers should test Error or Cancelled before reading
                ' Result.
                Me.RaiseExceptionIfNecessary
                ' Only index 0 is read; a Nothing element gives a Nothing Result rather than an
                ' exception.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class CheckAndSetGuidCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same layout as the other completion classes in this namespace: the first element of the
        ''' stored array is the reply string.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Also Friend, so only code in this assembly can report a completed call through this
        ''' type.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' The check runs on every read of Result, so reading it twice after a failed call
                ' throws twice rather than caching the outcome.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class CheckAndSetGuidMultiUserCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Keeps the completion array for the multi-user operation, which has its own delegate
        ''' declared above, so its handlers receive this type and no other.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The stored values are fixed at construction; no member of this class changes them
        ''' afterward.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' A cancelled call throws here even when the array holds data, because the cancel
                ' flag is checked before any element is read.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class CheckAndSetGuidMultiUserWithGstnoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The synchronous method for this operation receives a second value, check, at index 1 of
        ''' its reply. This class keeps whatever array it is given, but no property here reads past
        ''' index 0.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Guards the read as in the other completion classes: an error or cancellation is
                ' rethrown before the array is touched.
                Me.RaiseExceptionIfNecessary
                ' Result returns only the main reply string, and this class has no property for
                ' the check value.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class CheckAndSetGuidMultiUserWithGstnoPatchCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the completion array for the Patch variant, which has its own delegate and args
        ''' type separate from the non-Patch operation, so handlers for the two cannot be swapped.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Reading Result from a handler without first checking Error propagates the
                ' failure into that handler as an exception.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GateServerDateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The GateServerDate completion delegate declared above names this type as its second
        ''' parameter, so this class fixes what those handlers can read.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Throws for a failed or cancelled call; only a completed call reaches the cast
                ' below.
                Me.RaiseExceptionIfNecessary
                ' The reply is returned exactly as received, with no parsing into a date or other
                ' type.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GateServerErrorCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Completion data for GateServerError, whose synchronous form sends an empty argument
        ''' array; the reply again sits at index 0.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Any failure, including a SOAP fault, arrives through the base Error value and is
                ' rethrown here, wrapped.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GateServerMsgCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Completion data for GateServerMsg, laid out the same way as the GateServerError class
        ''' above.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' A cancelled GateServerMsg call throws here instead of returning a partial or
                ' empty string.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class JKGetExtraInfoByLicnoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Completion data for the operation paired with
        ''' JKGetExtraInfoByLicnoCompletedEventHandler, whose reply is a single string at index 0.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Both outcome checks run here, so handlers can rely on Result holding a real
                ' reply whenever it returns normally.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class JKUpdateExtraInfoByLicnoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Completion data for the update counterpart of the class above; it is a separate type so
        ''' each event keeps its own args class.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' As in every Result getter here, the error check must stay ahead of the array
                ' access, because a failed call's array is not expected to hold a reply.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ReNewGuidNoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Completion data for the operation paired with ReNewGuidNoCompletedEventHandler; the
        ''' reply string is at index 0.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' The UserState passed to the constructor is still available on the base class
                ' after this throws, which lets a handler tell which request failed.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class VerifyLICnoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Completion data for the operation paired with VerifyLICnoCompletedEventHandler, holding
        ''' the same one-string reply layout.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Cancelled and failed calls both throw here, so Result can only be read for a
                ' call that completed.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class VerifySoftwareUpdateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Completion data for VerifySoftwareUpdate, whose synchronous form sends one guid string
        ''' and returns one string.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Failures such as the timeout WebException from the synchronous path reach an
                ' asynchronous handler through Error, and are rethrown here, wrapped.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class jkUploadFileOnServerCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Completion data for the operation paired with jkUploadFileOnServerCompletedEventHandler;
        ''' whatever was uploaded, only a single reply string comes back at index 0.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' The same guard as in every other Result getter keeps an unfinished or faulted
                ' call from being read as a success.
                Me.RaiseExceptionIfNecessary
                ' CType converts the element to String, so an element of another type would throw
                ' InvalidCastException here.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
End Namespace
