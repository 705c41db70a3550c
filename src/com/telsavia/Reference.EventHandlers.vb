' Declares the callback signatures for completion notifications of the com.telsavia service
' operations. Each delegate is a Sub that takes the raising object as sender and an args object
' whose type is specific to one operation, so a handler gets typed access to that operation's
' outcome. The delegates hold no state and call nothing; they only fix the shape a subscribing
' method must have. Two of them, asSaveSMSDataIfSMSSent and asSaveSMSHistory, take the standard
' System.ComponentModel.AsyncCompletedEventArgs, which carries Error, Cancelled and UserState but
' no result value.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.telsavia
    
    ''' <summary>
    ''' Every delegate below carries GeneratedCodeAttribute, which analyzers use to skip
    ''' tool-emitted members; this one fixes the handler shape for the SendMailAdminRegistration
    ''' completion, with sender first and the operation-specific args second.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub SendMailAdminRegistrationCompletedEventHandler(ByVal sender As Object, ByVal e As SendMailAdminRegistrationCompletedEventArgs)
    
    ''' <summary>
    ''' Delegate types never convert into one another, so a handler stored as this type cannot be
    ''' reused as the admin-registration one; AddressOf on the same method works for both if its e
    ''' is declared As Object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub SendMailCompletedEventHandler(ByVal sender As Object, ByVal e As SendMailCompletedEventArgs)
    
    ''' <summary>
    ''' The jk suffix belongs to both the delegate and its args type, so a handler written for plain
    ''' SendMail does not match this one unless its e is widened.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub SendMailWithMultiAttachmentjkCompletedEventHandler(ByVal sender As Object, ByVal e As SendMailWithMultiAttachmentjkCompletedEventArgs)
    
    ''' <summary>
    ''' Sender is typed Object, so a handler must cast it before using the raiser's members; a
    ''' DirectCast to the wrong type throws InvalidCastException inside the handler.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub SendSMSAdminCompletedEventHandler(ByVal sender As Object, ByVal e As SendSMSAdminCompletedEventArgs)
    
    ''' <summary>
    ''' This has its own args type, separate from the SMS admin delegate above, so handlers for the
    ''' two are not interchangeable as written.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub SendSMSAdminRegistrationCompletedEventHandler(ByVal sender As Object, ByVal e As SendSMSAdminRegistrationCompletedEventArgs)
    
    ''' <summary>
    ''' Like every delegate here, this one is multicast: attached handlers run in attach order, and
    ''' an exception from one handler stops the rest of the list.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub UploadFileOnServerjkCompletedEventHandler(ByVal sender As Object, ByVal e As UploadFileOnServerjkCompletedEventArgs)
    
    ''' <summary>
    ''' e is passed ByVal, so reassigning it in a handler changes nothing outside it, while every
    ''' handler in one multicast invocation receives the same args instance.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub asGetClientsSMSDetailsCompletedEventHandler(ByVal sender As Object, ByVal e As asGetClientsSMSDetailsCompletedEventArgs)
    
    ''' <summary>
    ''' Outcome data reaches the handler only through e; sender carries nothing typed about the
    ''' result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub asGetDetailsOfFirmByUniqueNoTagCompletedEventHandler(ByVal sender As Object, ByVal e As asGetDetailsOfFirmByUniqueNoTagCompletedEventArgs)
    
    ''' <summary>
    ''' Because this is a Sub, the handler returns nothing to the raiser, so any value it derives
    ''' must be kept in state that other code reads afterwards.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub asGetFileUploadInformationForDesktopCompletedEventHandler(ByVal sender As Object, ByVal e As asGetFileUploadInformationForDesktopCompletedEventArgs)
    
    ''' <summary>
    ''' If no handler is attached, an event of this type holds Nothing and Visual Basic's RaiseEvent
    ''' skips it, so the completion passes unobserved without error.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub asGetMaxLimitOFSMSForCPanelCompletedEventHandler(ByVal sender As Object, ByVal e As asGetMaxLimitOFSMSForCPanelCompletedEventArgs)
    
    ''' <summary>
    ''' Relaxed delegate conversion also lets AddressOf bind a parameterless method here, which is
    ''' enough for a handler that only needs to know the call ended.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub asGetOTPCompletedEventHandler(ByVal sender As Object, ByVal e As asGetOTPCompletedEventArgs)
    
    ''' <summary>
    ''' This is a separate type from the _MultiReg delegate below, so code that follows both
    ''' completions attaches two handlers or one whose e is Object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub asReturnListOfFileToRestoreCompletedEventHandler(ByVal sender As Object, ByVal e As asReturnListOfFileToRestoreCompletedEventArgs)
    
    ''' <summary>
    ''' This is the counterpart of the delegate above with its own args type, so a handler must be
    ''' subscribed under each type separately.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub asReturnListOfFileToRestore_MultiRegCompletedEventHandler(ByVal sender As Object, ByVal e As asReturnListOfFileToRestore_MultiRegCompletedEventArgs)
    
    ''' <summary>
    ''' The args type is specific to asReturnMessageForClient, and reading its members is the only
    ''' typed route to what the operation produced.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub asReturnMessageForClientCompletedEventHandler(ByVal sender As Object, ByVal e As asReturnMessageForClientCompletedEventArgs)
    
    ''' <summary>
    ''' This is a separate type from the RegistrationWise delegate further down; the AllWise
    ''' completion delivers through its own args type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub asReturnRegistrationAllWiseFilesCompletedEventHandler(ByVal sender As Object, ByVal e As asReturnRegistrationAllWiseFilesCompletedEventArgs)
    
    ''' <summary>
    ''' Handlers run on whichever thread invokes the delegate, since the declaration imposes no
    ''' thread affinity; a handler that touches UI controls must follow the caller's threading
    ''' rules.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub asReturnRegistrationListFromPMSCloudCompletedEventHandler(ByVal sender As Object, ByVal e As asReturnRegistrationListFromPMSCloudCompletedEventArgs)
    
    ''' <summary>
    ''' This shares naming with the AllWise delegate above but not its args type, so their handlers
    ''' cannot be merged unless e is declared As Object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub asReturnRegistrationWiseFilesCompletedEventHandler(ByVal sender As Object, ByVal e As asReturnRegistrationWiseFilesCompletedEventArgs)
    
    ''' <summary>
    ''' A handler for asReturnValues receives its own args type, and casting e to another
    ''' operation's args type fails at run time.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub asReturnValuesCompletedEventHandler(ByVal sender As Object, ByVal e As asReturnValuesCompletedEventArgs)
    
    ''' <summary>
    ''' Parameters bind by position, not by name, so a handler must list sender before e to receive
    ''' them as this declaration orders them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub asSaveOTPLogCompletedEventHandler(ByVal sender As Object, ByVal e As asSaveOTPLogCompletedEventArgs)
    
    ''' <summary>
    ''' Unlike most delegates here, e is the base AsyncCompletedEventArgs, which has no result
    ''' member; a handler sees success only as Error being Nothing and Cancelled being False.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub asSaveSMSDataIfSMSSentCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' This has the same signature as the delegate above, so one method taking (Object,
    ''' AsyncCompletedEventArgs) can be attached to both, with e.UserState available to tell
    ''' concurrent calls apart.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub asSaveSMSHistoryCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' The args type is tied to asSendMailFromClient, so a handler shared with the SMS client
    ''' delegate below must accept e As Object and test its type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub asSendMailFromClientCompletedEventHandler(ByVal sender As Object, ByVal e As asSendMailFromClientCompletedEventArgs)
    
    ''' <summary>
    ''' Invoices is part of the operation name as it stands; the handler's e must be this
    ''' operation's args type or a wider one.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub asSendSMSFromClientInvoicesCompletedEventHandler(ByVal sender As Object, ByVal e As asSendSMSFromClientInvoicesCompletedEventArgs)
    
    ''' <summary>
    ''' This is a separate type from the partial-upload delegate below, so whole and partial upload
    ''' completions are told apart by which delegate type the handler is attached through.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub asUploadFileOnPMSCLOUDCompletedEventHandler(ByVal sender As Object, ByVal e As asUploadFileOnPMSCLOUDCompletedEventArgs)
    
    ''' <summary>
    ''' Despite the similar name, this shares no type with UploadFileOnServerjk above; each keeps
    ''' its own args type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub asUploadFileOnServerCompletedEventHandler(ByVal sender As Object, ByVal e As asUploadFileOnServerCompletedEventArgs)
    
    ''' <summary>
    ''' RemoveHandler detaches a handler of this type only when given an equal delegate, meaning the
    ''' same method on the same target object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub asUploadPartialFileOnPMSCLOUDCompletedEventHandler(ByVal sender As Object, ByVal e As asUploadPartialFileOnPMSCLOUDCompletedEventArgs)
    
    ''' <summary>
    ''' Sever is spelled as declared, and every reference must use that spelling to bind to this
    ''' type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub asValidateGUIDFromSeverWithClientEndCompletedEventHandler(ByVal sender As Object, ByVal e As asValidateGUIDFromSeverWithClientEndCompletedEventArgs)
    
    ''' <summary>
    ''' This is the first of three check-service delegates, each with its own args type, so one
    ''' handler serves all three only if its e parameter is Object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub asWSCheckServicesCompletedEventHandler(ByVal sender As Object, ByVal e As asWSCheckServicesCompletedEventArgs)
    
    ''' <summary>
    ''' The _G180914 suffix is carried into the args type name; treat it as an opaque part of the
    ''' identifier.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub asWSCheckServices_G180914CompletedEventHandler(ByVal sender As Object, ByVal e As asWSCheckServices_G180914CompletedEventArgs)
    
    ''' <summary>
    ''' This matches the delegate above in shape, and the different args type alone is enough to
    ''' make the two delegate types incompatible.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub asWSCheckServices_G290515CompletedEventHandler(ByVal sender As Object, ByVal e As asWSCheckServices_G290515CompletedEventArgs)
    
    ''' <summary>
    ''' Whatever the asWSGetOnlineSMSLink completion yields is read from e, not from sender.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub asWSGetOnlineSMSLinkCompletedEventHandler(ByVal sender As Object, ByVal e As asWSGetOnlineSMSLinkCompletedEventArgs)
    
    ''' <summary>
    ''' By declaration, its args type is unrelated to the mp SMS count delegates further down, so no
    ''' single typed handler covers them together.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub asWSGetRemainingSMSCompletedEventHandler(ByVal sender As Object, ByVal e As asWSGetRemainingSMSCompletedEventArgs)
    
    ''' <summary>
    ''' This is the first of four client-SMS delegates (plain, PROMOTIONAL, _030715 and _NEW), each
    ''' bound to its own args type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub asWSSendClientSMSCompletedEventHandler(ByVal sender As Object, ByVal e As asWSSendClientSMSCompletedEventArgs)
    
    ''' <summary>
    ''' A method attached through this type is not attached through the plain client-SMS type above;
    ''' each needs its own subscription.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub asWSSendClientSMSPROMOTIONALCompletedEventHandler(ByVal sender As Object, ByVal e As asWSSendClientSMSPROMOTIONALCompletedEventArgs)
    
    ''' <summary>
    ''' The _030715 suffix is part of the identifier and of its args type; read it as a name, not as
    ''' data.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub asWSSendClientSMS_030715CompletedEventHandler(ByVal sender As Object, ByVal e As asWSSendClientSMS_030715CompletedEventArgs)
    
    ''' <summary>
    ''' The _NEW variant keeps a separate args type, so moving a caller from the plain variant means
    ''' changing its handler's e type too.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub asWSSendClientSMS_NEWCompletedEventHandler(ByVal sender As Object, ByVal e As asWSSendClientSMS_NEWCompletedEventArgs)
    
    ''' <summary>
    ''' This is a separate type from the _Money variant below; the two download completions have
    ''' separate args types.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub dmAutoDownloadXmlFileToWndCompletedEventHandler(ByVal sender As Object, ByVal e As dmAutoDownloadXmlFileToWndCompletedEventArgs)
    
    ''' <summary>
    ''' This is the counterpart of the delegate above, and attaching one handler to both requires e
    ''' As Object and a type test on it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub dmAutoDownloadXmlFileToWnd_MoneyCompletedEventHandler(ByVal sender As Object, ByVal e As dmAutoDownloadXmlFileToWnd_MoneyCompletedEventArgs)
    
    ''' <summary>
    ''' The handler learns the outcome only through this args type, and since the Sub returns
    ''' nothing, it cannot alter the operation's result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub dmChangeFlagForDeletedInvoicesCompletedEventHandler(ByVal sender As Object, ByVal e As dmChangeFlagForDeletedInvoicesCompletedEventArgs)
    
    ''' <summary>
    ''' For dmDownloadBillSettingPmsw, this args instance is the only typed channel through which
    ''' the operation's outcome reaches a handler.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub dmDownloadBillSettingPmswCompletedEventHandler(ByVal sender As Object, ByVal e As dmDownloadBillSettingPmswCompletedEventArgs)
    
    ''' <summary>
    ''' This is paired in name with dmSetUpdateInfo below but not in type, so fetch and set
    ''' completions need their own handlers.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub dmFetchUpdateInfoCompletedEventHandler(ByVal sender As Object, ByVal e As dmFetchUpdateInfoCompletedEventArgs)
    
    ''' <summary>
    ''' A lambda such as Sub(s, ev) can be assigned here without parameter types, because they are
    ''' inferred from this declaration.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub dmGetBillSetNameCompletedEventHandler(ByVal sender As Object, ByVal e As dmGetBillSetNameCompletedEventArgs)
    
    ''' <summary>
    ''' This is a separate type from the Gstr2 delegate below; the two share shape but not args
    ''' type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub dmSaveGstr1DataCompletedEventHandler(ByVal sender As Object, ByVal e As dmSaveGstr1DataCompletedEventArgs)
    
    ''' <summary>
    ''' This is the counterpart of the Gstr1 delegate, so a method attached to both must declare e
    ''' As Object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub dmSaveGstr2DataCompletedEventHandler(ByVal sender As Object, ByVal e As dmSaveGstr2DataCompletedEventArgs)
    
    ''' <summary>
    ''' Handlers may be combined with Delegate.Combine or AddHandler, and combining with Nothing
    ''' yields the other operand unchanged.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub dmSaveStockXmlToDBfileCompletedEventHandler(ByVal sender As Object, ByVal e As dmSaveStockXmlToDBfileCompletedEventArgs)
    
    ''' <summary>
    ''' This carries the set operation's args type; see the fetch delegate above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub dmSetUpdateInfoCompletedEventHandler(ByVal sender As Object, ByVal e As dmSetUpdateInfoCompletedEventArgs)
    
    ''' <summary>
    ''' This is a separate type from the XML upload delegate below, although both name an upload to
    ''' the web; handlers are matched by type, not by name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub dmUploadGSTFileToWebCompletedEventHandler(ByVal sender As Object, ByVal e As dmUploadGSTFileToWebCompletedEventArgs)
    
    ''' <summary>
    ''' This is the counterpart of the GST upload delegate above, with its own args type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub dmUploadXMLFileToWebCompletedEventHandler(ByVal sender As Object, ByVal e As dmUploadXMLFileToWebCompletedEventArgs)
    
    ''' <summary>
    ''' The lowercase start is part of the name as declared; Visual Basic binds names
    ''' case-insensitively, so a differently cased reference still binds, but another type differing
    ''' only by case would clash.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub mailCredentialjkCompletedEventHandler(ByVal sender As Object, ByVal e As mailCredentialjkCompletedEventArgs)
    
    ''' <summary>
    ''' This has the same shape as mpOrderNotificationToXML further down yet is a distinct type, so
    ''' a variable of one cannot hold the other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub mpAdminNotificationToXMLCompletedEventHandler(ByVal sender As Object, ByVal e As mpAdminNotificationToXMLCompletedEventArgs)
    
    ''' <summary>
    ''' This is the first of two duplicate-check delegates, licence and user, each with its own args
    ''' type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub mpCheckDuplicateLicenceCompletedEventHandler(ByVal sender As Object, ByVal e As mpCheckDuplicateLicenceCompletedEventArgs)
    
    ''' <summary>
    ''' This is the counterpart of the licence check above, so handlers are not shared unless e is
    ''' Object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub mpCheckDuplicateUserCompletedEventHandler(ByVal sender As Object, ByVal e As mpCheckDuplicateUserCompletedEventArgs)
    
    ''' <summary>
    ''' The PRjType casing is kept as declared; names bind case-insensitively, so callers may write
    ''' it in other casing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub mpCheckLicenceAndReturnPRjTypeCompletedEventHandler(ByVal sender As Object, ByVal e As mpCheckLicenceAndReturnPRjTypeCompletedEventArgs)
    
    ''' <summary>
    ''' The mpConstr name is used as it stands, and e is its own args type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub mpConstrCompletedEventHandler(ByVal sender As Object, ByVal e As mpConstrCompletedEventArgs)
    
    ''' <summary>
    ''' A lambda attached here gets e typed as mpGetAdminAppPermissionCompletedEventArgs by
    ''' inference, with no explicit declaration needed.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub mpGetAdminAppPermissionCompletedEventHandler(ByVal sender As Object, ByVal e As mpGetAdminAppPermissionCompletedEventArgs)
    
    ''' <summary>
    ''' This is the first of three move-after-download delegates (Dlnd, DlndOrdapp and Download),
    ''' each with its own args type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub mpMoveFileToProcessAfterDlndCompletedEventHandler(ByVal sender As Object, ByVal e As mpMoveFileToProcessAfterDlndCompletedEventArgs)
    
    ''' <summary>
    ''' The Ordapp variant differs only by args type, which still makes it incompatible with the
    ''' Dlnd delegate above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub mpMoveFileToProcessAfterDlndOrdappCompletedEventHandler(ByVal sender As Object, ByVal e As mpMoveFileToProcessAfterDlndOrdappCompletedEventArgs)
    
    ''' <summary>
    ''' The spelled-out Download variant is a third separate type, and subscribing to one of the
    ''' three never covers the others.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub mpMoveFileToProcessAfterDownloadCompletedEventHandler(ByVal sender As Object, ByVal e As mpMoveFileToProcessAfterDownloadCompletedEventArgs)
    
    ''' <summary>
    ''' This is a separate type from mpOpActiveStatus below; the combined active-and-OTP completion
    ''' has its own args type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub mpOpActiveAndOtpStatusCompletedEventHandler(ByVal sender As Object, ByVal e As mpOpActiveAndOtpStatusCompletedEventArgs)
    
    ''' <summary>
    ''' This is the counterpart of the delegate above, without the OTP part in its name or args
    ''' type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub mpOpActiveStatusCompletedEventHandler(ByVal sender As Object, ByVal e As mpOpActiveStatusCompletedEventArgs)
    
    ''' <summary>
    ''' This has the same shape as mpAdminNotificationToXML above but is a separate type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub mpOrderNotificationToXMLCompletedEventHandler(ByVal sender As Object, ByVal e As mpOrderNotificationToXMLCompletedEventArgs)
    
    ''' <summary>
    ''' Invoking a delegate is synchronous: the invoker waits until every attached handler returns,
    ''' so a slow handler delays whatever raises it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub mpPerformNewRequestCompletedEventHandler(ByVal sender As Object, ByVal e As mpPerformNewRequestCompletedEventArgs)
    
    ''' <summary>
    ''' The mpReadValidSMSGatewayLink outcome reaches a handler only through this args type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub mpReadValidSMSGatewayLinkCompletedEventHandler(ByVal sender As Object, ByVal e As mpReadValidSMSGatewayLinkCompletedEventArgs)
    
    ''' <summary>
    ''' This is a separate type from mpReturnOneSMSAllotmentDetail further down; the All and One
    ''' variants do not share an args type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub mpReturnAllSMSAllotmentDetailCompletedEventHandler(ByVal sender As Object, ByVal e As mpReturnAllSMSAllotmentDetailCompletedEventArgs)
    
    ''' <summary>
    ''' An exception thrown inside a handler propagates to the code that invoked the delegate.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub mpReturnCompanyDetailsCompletedEventHandler(ByVal sender As Object, ByVal e As mpReturnCompanyDetailsCompletedEventArgs)
    
    ''' <summary>
    ''' Allowment is spelled as declared and must be written that way to reach this type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub mpReturnCurrentAllowmentCompletedEventHandler(ByVal sender As Object, ByVal e As mpReturnCurrentAllowmentCompletedEventArgs)
    
    ''' <summary>
    ''' The args type is specific to the mpReturnEcomWebsite completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub mpReturnEcomWebsiteCompletedEventHandler(ByVal sender As Object, ByVal e As mpReturnEcomWebsiteCompletedEventArgs)
    
    ''' <summary>
    ''' Accordint is spelled as declared, and the args type name carries the same spelling.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub mpReturnLinkAndFileNameAccordintToPrjTypeCompletedEventHandler(ByVal sender As Object, ByVal e As mpReturnLinkAndFileNameAccordintToPrjTypeCompletedEventArgs)
    
    ''' <summary>
    ''' This is the counterpart of mpReturnAllSMSAllotmentDetail, and handlers written for one do
    ''' not match the other as typed.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub mpReturnOneSMSAllotmentDetailCompletedEventHandler(ByVal sender As Object, ByVal e As mpReturnOneSMSAllotmentDetailCompletedEventArgs)
    
    ''' <summary>
    ''' This is distinct from both allotment-detail delegates; mpReturnSMSAllot delivers through its
    ''' own args type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub mpReturnSMSAllotCompletedEventHandler(ByVal sender As Object, ByVal e As mpReturnSMSAllotCompletedEventArgs)
    
    ''' <summary>
    ''' This starts the long run of mpReturnTableDetails delegates, each table variant with its own
    ''' args type; a single handler for many of them must take e As Object and test the concrete
    ''' type, for example with TypeOf e Is.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub mpReturnTableDetailsAllOthCompletedEventHandler(ByVal sender As Object, ByVal e As mpReturnTableDetailsAllOthCompletedEventArgs)
    
    ''' <summary>
    ''' This is the plain TableDetails variant, and no handler of this type covers the suffixed
    ''' variants around it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub mpReturnTableDetailsCompletedEventHandler(ByVal sender As Object, ByVal e As mpReturnTableDetailsCompletedEventArgs)
    
    ''' <summary>
    ''' The Credit variant's args type differs from the Debit one below, though their shapes match.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub mpReturnTableDetailsCreditCompletedEventHandler(ByVal sender As Object, ByVal e As mpReturnTableDetailsCreditCompletedEventArgs)
    
    ''' <summary>
    ''' This is the Debit variant, the counterpart of Credit above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub mpReturnTableDetailsDebitCompletedEventHandler(ByVal sender As Object, ByVal e As mpReturnTableDetailsDebitCompletedEventArgs)
    
    ''' <summary>
    ''' FromAllOth is a separate type from AllOth above, with its own args type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub mpReturnTableDetailsFromAllOthCompletedEventHandler(ByVal sender As Object, ByVal e As mpReturnTableDetailsFromAllOthCompletedEventArgs)
    
    ''' <summary>
    ''' The FromXMl casing is kept as declared; the WithName variant below is another type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub mpReturnTableDetailsFromXMlCompletedEventHandler(ByVal sender As Object, ByVal e As mpReturnTableDetailsFromXMlCompletedEventArgs)
    
    ''' <summary>
    ''' This is the WithName variant of FromXMl, and a handler for the plain one does not bind here
    ''' unless e is widened.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub mpReturnTableDetailsFromXMlWithNameCompletedEventHandler(ByVal sender As Object, ByVal e As mpReturnTableDetailsFromXMlWithNameCompletedEventArgs)
    
    ''' <summary>
    ''' In the Group variant, GroupOth below has its own args type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub mpReturnTableDetailsGroupCompletedEventHandler(ByVal sender As Object, ByVal e As mpReturnTableDetailsGroupCompletedEventArgs)
    
    ''' <summary>
    ''' This is the GroupOth counterpart of Group above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub mpReturnTableDetailsGroupOthCompletedEventHandler(ByVal sender As Object, ByVal e As mpReturnTableDetailsGroupOthCompletedEventArgs)
    
    ''' <summary>
    ''' The Journal variant has its own args type, shared with no other table variant.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub mpReturnTableDetailsJournalCompletedEventHandler(ByVal sender As Object, ByVal e As mpReturnTableDetailsJournalCompletedEventArgs)
    
    ''' <summary>
    ''' The 1 suffix makes this a separate type from MasterAutoRefresh below, and neither covers the
    ''' other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub mpReturnTableDetailsMasterAutoRefresh1CompletedEventHandler(ByVal sender As Object, ByVal e As mpReturnTableDetailsMasterAutoRefresh1CompletedEventArgs)
    
    ''' <summary>
    ''' This is MasterAutoRefresh without the suffix; see the 1 variant above and
    ''' OthMasterAutoRefresh further down.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub mpReturnTableDetailsMasterAutoRefreshCompletedEventHandler(ByVal sender As Object, ByVal e As mpReturnTableDetailsMasterAutoRefreshCompletedEventArgs)
    
    ''' <summary>
    ''' This is the Money variant of the table-details family, with its own args type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub mpReturnTableDetailsMoneyCompletedEventHandler(ByVal sender As Object, ByVal e As mpReturnTableDetailsMoneyCompletedEventArgs)
    
    ''' <summary>
    ''' This is the Operator variant; SalesOperator further down is a different type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub mpReturnTableDetailsOperatorCompletedEventHandler(ByVal sender As Object, ByVal e As mpReturnTableDetailsOperatorCompletedEventArgs)
    
    ''' <summary>
    ''' OthMasterAutoRefresh is a third auto-refresh master type, alongside the plain and 1
    ''' variants.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub mpReturnTableDetailsOthMasterAutoRefreshCompletedEventHandler(ByVal sender As Object, ByVal e As mpReturnTableDetailsOthMasterAutoRefreshCompletedEventArgs)
    
    ''' <summary>
    ''' This is the Party variant; PartyOth below has its own args type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub mpReturnTableDetailsPartyCompletedEventHandler(ByVal sender As Object, ByVal e As mpReturnTableDetailsPartyCompletedEventArgs)
    
    ''' <summary>
    ''' This is the PartyOth counterpart of Party.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub mpReturnTableDetailsPartyOthCompletedEventHandler(ByVal sender As Object, ByVal e As mpReturnTableDetailsPartyOthCompletedEventArgs)
    
    ''' <summary>
    ''' This is the Product variant; ProductOth below is a separate type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub mpReturnTableDetailsProductCompletedEventHandler(ByVal sender As Object, ByVal e As mpReturnTableDetailsProductCompletedEventArgs)
    
    ''' <summary>
    ''' This is the ProductOth counterpart of Product.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub mpReturnTableDetailsProductOthCompletedEventHandler(ByVal sender As Object, ByVal e As mpReturnTableDetailsProductOthCompletedEventArgs)
    
    ''' <summary>
    ''' The Purchase variant has its own args type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub mpReturnTableDetailsPurchaseCompletedEventHandler(ByVal sender As Object, ByVal e As mpReturnTableDetailsPurchaseCompletedEventArgs)
    
    ''' <summary>
    ''' SalesOperator is a separate type from the Operator variant above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub mpReturnTableDetailsSalesOperatorCompletedEventHandler(ByVal sender As Object, ByVal e As mpReturnTableDetailsSalesOperatorCompletedEventArgs)
    
    ''' <summary>
    ''' This is the Stock variant; StockOth below is a separate type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub mpReturnTableDetailsStockCompletedEventHandler(ByVal sender As Object, ByVal e As mpReturnTableDetailsStockCompletedEventArgs)
    
    ''' <summary>
    ''' This is the StockOth counterpart of Stock.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub mpReturnTableDetailsStockOthCompletedEventHandler(ByVal sender As Object, ByVal e As mpReturnTableDetailsStockOthCompletedEventArgs)
    
    ''' <summary>
    ''' This is the transaction auto-refresh with the 1 suffix; the unsuffixed and Detail variants
    ''' below are separate types.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub mpReturnTableDetailsTransactionAutoRefresh1CompletedEventHandler(ByVal sender As Object, ByVal e As mpReturnTableDetailsTransactionAutoRefresh1CompletedEventArgs)
    
    ''' <summary>
    ''' This is the unsuffixed transaction auto-refresh, matching neither neighbour's args type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub mpReturnTableDetailsTransactionAutoRefreshCompletedEventHandler(ByVal sender As Object, ByVal e As mpReturnTableDetailsTransactionAutoRefreshCompletedEventArgs)
    
    ''' <summary>
    ''' TransactionDetail auto-refresh is a third type in that group.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub mpReturnTableDetailsTransactionDetailAutoRefreshCompletedEventHandler(ByVal sender As Object, ByVal e As mpReturnTableDetailsTransactionDetailAutoRefreshCompletedEventArgs)
    
    ''' <summary>
    ''' This is the Transferin variant; Transferout below pairs with it by name only.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub mpReturnTableDetailsTransferinCompletedEventHandler(ByVal sender As Object, ByVal e As mpReturnTableDetailsTransferinCompletedEventArgs)
    
    ''' <summary>
    ''' This is the Transferout counterpart of Transferin.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub mpReturnTableDetailsTransferoutCompletedEventHandler(ByVal sender As Object, ByVal e As mpReturnTableDetailsTransferoutCompletedEventArgs)
    
    ''' <summary>
    ''' The Voucher variant is the last of the table-details family.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub mpReturnTableDetailsVoucherCompletedEventHandler(ByVal sender As Object, ByVal e As mpReturnTableDetailsVoucherCompletedEventArgs)
    
    ''' <summary>
    ''' This is the first of four SMS total delegates (Allocated, Consumed, Remain and Used), each
    ''' with its own args type and no declared relation between their values.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub mpReturnTotalNoOfSmsAllocatedCompletedEventHandler(ByVal sender As Object, ByVal e As mpReturnTotalNoOfSmsAllocatedCompletedEventArgs)
    
    ''' <summary>
    ''' This is the Consumed variant; a handler listening to several totals needs one subscription
    ''' per type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub mpReturnTotalNoOfSmsConsumedCompletedEventHandler(ByVal sender As Object, ByVal e As mpReturnTotalNoOfSmsConsumedCompletedEventArgs)
    
    ''' <summary>
    ''' This is the Remain variant of the SMS totals, with its own args type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub mpReturnTotalNoOfSmsRemainCompletedEventHandler(ByVal sender As Object, ByVal e As mpReturnTotalNoOfSmsRemainCompletedEventArgs)
    
    ''' <summary>
    ''' This is the Used variant of the SMS totals, a separate type from Consumed.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub mpReturnTotalNoOfSmsUsedCompletedEventHandler(ByVal sender As Object, ByVal e As mpReturnTotalNoOfSmsUsedCompletedEventArgs)
    
    ''' <summary>
    ''' The 1 in mpSendMailAdmin1All is part of the name and of its args type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub mpSendMailAdmin1AllCompletedEventHandler(ByVal sender As Object, ByVal e As mpSendMailAdmin1AllCompletedEventArgs)
    
    ''' <summary>
    ''' This is a separate type from plain mpSendSMS further down; the All variant has its own args
    ''' type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub mpSendSMSAllCompletedEventHandler(ByVal sender As Object, ByVal e As mpSendSMSAllCompletedEventArgs)
    
    ''' <summary>
    ''' This is the combined SMS-and-mail completion; the _Old variant below is a separate type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub mpSendSMSAndMailFromClientCompletedEventHandler(ByVal sender As Object, ByVal e As mpSendSMSAndMailFromClientCompletedEventArgs)
    
    ''' <summary>
    ''' The _Old variant keeps its own args type, so moving callers between the two means changing
    ''' handler parameter types.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub mpSendSMSAndMailFromClient_OldCompletedEventHandler(ByVal sender As Object, ByVal e As mpSendSMSAndMailFromClient_OldCompletedEventArgs)
    
    ''' <summary>
    ''' Plain mpSendSMS is a separate type from the All and client variants above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub mpSendSMSCompletedEventHandler(ByVal sender As Object, ByVal e As mpSendSMSCompletedEventArgs)
    
    ''' <summary>
    ''' This is the first of four extra-info update delegates (Email, Lic, Mob and MobEmail), each
    ''' with its own args type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub mpUpdateExtraInfoEmailCompletedEventHandler(ByVal sender As Object, ByVal e As mpUpdateExtraInfoEmailCompletedEventArgs)
    
    ''' <summary>
    ''' This is the Lic variant of the extra-info updates.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub mpUpdateExtraInfoLicCompletedEventHandler(ByVal sender As Object, ByVal e As mpUpdateExtraInfoLicCompletedEventArgs)
    
    ''' <summary>
    ''' This is the Mob variant; MobEmail below is a separate type, not a combination of this one
    ''' and Email.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub mpUpdateExtraInfoMobCompletedEventHandler(ByVal sender As Object, ByVal e As mpUpdateExtraInfoMobCompletedEventArgs)
    
    ''' <summary>
    ''' The MobEmail variant has its own args type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub mpUpdateExtraInfoMobEmailCompletedEventHandler(ByVal sender As Object, ByVal e As mpUpdateExtraInfoMobEmailCompletedEventArgs)
    
    ''' <summary>
    ''' This is a separate type from the _051116 variant below; both carry the Moneyrecipt spelling
    ''' as declared.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub mpUploadMoneyreciptToXMLCompletedEventHandler(ByVal sender As Object, ByVal e As mpUploadMoneyreciptToXMLCompletedEventArgs)
    
    ''' <summary>
    ''' The _051116 suffix is part of the identifier; treat it only as a name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub mpUploadMoneyreciptToXML_051116CompletedEventHandler(ByVal sender As Object, ByVal e As mpUploadMoneyreciptToXML_051116CompletedEventArgs)
    
    ''' <summary>
    ''' The upload-to-database completion is a separate type from the XML upload delegates after it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub mpUploadOrderToDatabaseCompletedEventHandler(ByVal sender As Object, ByVal e As mpUploadOrderToDatabaseCompletedEventArgs)
    
    ''' <summary>
    ''' This is the plain order-to-XML variant, and each WithBatch variant below is a separate type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub mpUploadOrderToXMLCompletedEventHandler(ByVal sender As Object, ByVal e As mpUploadOrderToXMLCompletedEventArgs)
    
    ''' <summary>
    ''' WithBatchAndTaxdiscount is distinct from both the Scheme variant below and the WithBatch
    ''' one.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub mpUploadOrderToXMLWithBatchAndTaxdiscountCompletedEventHandler(ByVal sender As Object, ByVal e As mpUploadOrderToXMLWithBatchAndTaxdiscountCompletedEventArgs)
    
    ''' <summary>
    ''' This is the Scheme variant; the POrder delegate further down shares its suffix but not its
    ''' type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub mpUploadOrderToXMLWithBatchAndTaxdiscountSchemeCompletedEventHandler(ByVal sender As Object, ByVal e As mpUploadOrderToXMLWithBatchAndTaxdiscountSchemeCompletedEventArgs)
    
    ''' <summary>
    ''' This WithBatch-only variant is declared after the longer variants but is unrelated to them
    ''' by type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub mpUploadOrderToXMLWithBatchCompletedEventHandler(ByVal sender As Object, ByVal e As mpUploadOrderToXMLWithBatchCompletedEventArgs)
    
    ''' <summary>
    ''' POrder is distinct from the Order variants above despite the shared suffix.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub mpUploadPOrderToXMLWithBatchAndTaxdiscountSchemeCompletedEventHandler(ByVal sender As Object, ByVal e As mpUploadPOrderToXMLWithBatchAndTaxdiscountSchemeCompletedEventArgs)
    
    ''' <summary>
    ''' The mpWriteToTextFile completion binds its own args type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub mpWriteToTextFileCompletedEventHandler(ByVal sender As Object, ByVal e As mpWriteToTextFileCompletedEventArgs)
    
    ''' <summary>
    ''' This is the first of three pms delegates at the end of the namespace, each binding its own
    ''' args type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub pmsGetLicInformationCompletedEventHandler(ByVal sender As Object, ByVal e As pmsGetLicInformationCompletedEventArgs)
    
    ''' <summary>
    ''' For the pmsGetSizeInformationForCloud completion, handlers need to cast sender only if they
    ''' use the raiser.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub pmsGetSizeInformationForCloudCompletedEventHandler(ByVal sender As Object, ByVal e As pmsGetSizeInformationForCloudCompletedEventArgs)
    
    ''' <summary>
    ''' This is the last delegate in com.telsavia; the completion delegates in the pmswebservice
    ''' namespace are reached from here only by qualifying or importing that namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub pmsUpdateDownlmCompletedEventHandler(ByVal sender As Object, ByVal e As pmsUpdateDownlmCompletedEventArgs)
    
End Namespace
