' Declares the callback signatures that asynchronous calls to two remote services use to report
' completion, one delegate per remote operation, grouped under the com.telsavia and pmswebservice
' namespaces. Each delegate takes the raising object and an operation-specific CompletedEventArgs
' instance, in the usual .NET sender-and-e shape. A caller attaches a method with a matching
' signature to the operation's completion event, starts the call, and later gets control back in
' that method. Nothing here holds state or runs logic; the only coupling is by type, since each
' delegate names exactly one args class, and any event declared with that delegate must raise it
' with that class.
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.telsavia
    
    ''' <summary>
    ''' The attribute marks these declarations as produced by the System.Web.Services tooling. Such
    ''' code is normally rewritten wholesale when the service reference is regenerated, so hand
    ''' edits here do not survive that step. A changed signature must also still match whatever
    ''' raises the event. The sender parameter is typed Object, so a handler that needs the proxy
    ''' that raised the event has to cast it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub mpReturnTotalNoOfSmsAllocatedCompletedEventHandler(ByVal sender As Object, ByVal e As mpReturnTotalNoOfSmsAllocatedCompletedEventArgs)
    
    ''' <summary>
    ''' Allocated, Remain, Used and Consumed each get their own delegate and args type. A handler
    ''' written for one of them reads its value through that specific args class and cannot be
    ''' attached to the others by signature alone.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub mpReturnTotalNoOfSmsRemainCompletedEventHandler(ByVal sender As Object, ByVal e As mpReturnTotalNoOfSmsRemainCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub mpReturnTotalNoOfSmsUsedCompletedEventHandler(ByVal sender As Object, ByVal e As mpReturnTotalNoOfSmsUsedCompletedEventArgs)
    
    ''' <summary>
    ''' Consumed sits beside Used as a separate operation with its own args type. Completion of one
    ''' never reaches a handler attached only to the other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub mpReturnTotalNoOfSmsConsumedCompletedEventHandler(ByVal sender As Object, ByVal e As mpReturnTotalNoOfSmsConsumedCompletedEventArgs)
    
    ''' <summary>
    ''' mpSendSMS and mpSendSMSAll are distinct delegate types, so their events are distinct as
    ''' well. Code that starts both calls must subscribe to both to observe every outcome.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub mpSendSMSCompletedEventHandler(ByVal sender As Object, ByVal e As mpSendSMSCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub mpSendSMSAllCompletedEventHandler(ByVal sender As Object, ByVal e As mpSendSMSAllCompletedEventArgs)
    
    ''' <summary>
    ''' Both the delegate name and its args type share the operation stem. Renaming the operation
    ''' means renaming both, or the reference on the e parameter stops resolving.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub mpSendSMSAndMailFromClientCompletedEventHandler(ByVal sender As Object, ByVal e As mpSendSMSAndMailFromClientCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub mpUpdateExtraInfoMobCompletedEventHandler(ByVal sender As Object, ByVal e As mpUpdateExtraInfoMobCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub mpUpdateExtraInfoLicCompletedEventHandler(ByVal sender As Object, ByVal e As mpUpdateExtraInfoLicCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub mpUploadOrderToXMLCompletedEventHandler(ByVal sender As Object, ByVal e As mpUploadOrderToXMLCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub mpUploadOrderToDatabaseCompletedEventHandler(ByVal sender As Object, ByVal e As mpUploadOrderToDatabaseCompletedEventArgs)
    
    ''' <summary>
    ''' The _Old suffix is part of the identifier and is used exactly as it stands. This delegate is
    ''' unrelated by type to mpSendSMSAndMailFromClientCompletedEventHandler, so handlers for the
    ''' two are not interchangeable.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub mpSendSMSAndMailFromClient_OldCompletedEventHandler(ByVal sender As Object, ByVal e As mpSendSMSAndMailFromClient_OldCompletedEventArgs)
    
    ''' <summary>
    ''' The "1" inside mpSendMailAdmin1All belongs to the name. It pairs only with the args class of
    ''' the same spelling.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub mpSendMailAdmin1AllCompletedEventHandler(ByVal sender As Object, ByVal e As mpSendMailAdmin1AllCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub mpUpdateExtraInfoEmailCompletedEventHandler(ByVal sender As Object, ByVal e As mpUpdateExtraInfoEmailCompletedEventArgs)
    
    ''' <summary>
    ''' mpUpdateExtraInfoMobEmail is its own operation, separate from the Mob and Email delegates
    ''' above. One call completing does not raise the handlers of the other two.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub mpUpdateExtraInfoMobEmailCompletedEventHandler(ByVal sender As Object, ByVal e As mpUpdateExtraInfoMobEmailCompletedEventArgs)
    
    ''' <summary>
    ''' mpUploadMoneyreciptToXML_051116 and mpUploadMoneyreciptToXML are separate types, not
    ''' aliases. Each binds its own args class, so the result shape for one cannot be assumed for
    ''' the other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub mpUploadMoneyreciptToXML_051116CompletedEventHandler(ByVal sender As Object, ByVal e As mpUploadMoneyreciptToXML_051116CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub mpUploadMoneyreciptToXMLCompletedEventHandler(ByVal sender As Object, ByVal e As mpUploadMoneyreciptToXMLCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub mpWriteToTextFileCompletedEventHandler(ByVal sender As Object, ByVal e As mpWriteToTextFileCompletedEventArgs)
    
    ''' <summary>
    ''' This opens the mpReturnTableDetails family, which is spread over many variants below. Every
    ''' variant has a dedicated args type, so code switching from one variant to another must change
    ''' the handler's e parameter type as well as the event it attaches to.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub mpReturnTableDetailsCompletedEventHandler(ByVal sender As Object, ByVal e As mpReturnTableDetailsCompletedEventArgs)
    
    ''' <summary>
    ''' The pms prefix does not place this delegate in a different namespace. It still lives in
    ''' com.telsavia alongside the mp delegates and is referenced through that namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub pmsUpdateDownlmCompletedEventHandler(ByVal sender As Object, ByVal e As pmsUpdateDownlmCompletedEventArgs)
    
    ''' <summary>
    ''' The three upload variants that follow extend this name step by step: WithBatch, then
    ''' AndTaxdiscount, then Scheme. Each step is a separate delegate type with its own args.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub mpUploadOrderToXMLWithBatchCompletedEventHandler(ByVal sender As Object, ByVal e As mpUploadOrderToXMLWithBatchCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub mpUploadOrderToXMLWithBatchAndTaxdiscountCompletedEventHandler(ByVal sender As Object, ByVal e As mpUploadOrderToXMLWithBatchAndTaxdiscountCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub mpUploadOrderToXMLWithBatchAndTaxdiscountSchemeCompletedEventHandler(ByVal sender As Object, ByVal e As mpUploadOrderToXMLWithBatchAndTaxdiscountSchemeCompletedEventArgs)
    
    ''' <summary>
    ''' mpUploadPOrder differs from mpUploadOrder by one letter. It is a different type, so a
    ''' handler for the sibling declared just above will not compile against this one.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub mpUploadPOrderToXMLWithBatchAndTaxdiscountSchemeCompletedEventHandler(ByVal sender As Object, ByVal e As mpUploadPOrderToXMLWithBatchAndTaxdiscountSchemeCompletedEventArgs)
    
    ''' <summary>
    ''' The AutoRefresh delegates come in Master, OthMaster, Transaction and TransactionDetail
    ''' forms, some with a trailing 1. Each spelling is a different type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub mpReturnTableDetailsMasterAutoRefreshCompletedEventHandler(ByVal sender As Object, ByVal e As mpReturnTableDetailsMasterAutoRefreshCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub mpReturnTableDetailsOthMasterAutoRefreshCompletedEventHandler(ByVal sender As Object, ByVal e As mpReturnTableDetailsOthMasterAutoRefreshCompletedEventArgs)
    
    ''' <summary>
    ''' mpReturnTableDetailsMasterAutoRefresh1 and mpReturnTableDetailsMasterAutoRefresh are not
    ''' overloads. VB delegates cannot be overloaded by name, so the numeral is what keeps these two
    ''' declarations from colliding.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub mpReturnTableDetailsMasterAutoRefresh1CompletedEventHandler(ByVal sender As Object, ByVal e As mpReturnTableDetailsMasterAutoRefresh1CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub mpReturnTableDetailsTransactionAutoRefreshCompletedEventHandler(ByVal sender As Object, ByVal e As mpReturnTableDetailsTransactionAutoRefreshCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub mpReturnTableDetailsTransactionDetailAutoRefreshCompletedEventHandler(ByVal sender As Object, ByVal e As mpReturnTableDetailsTransactionDetailAutoRefreshCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub mpReturnTableDetailsTransactionAutoRefresh1CompletedEventHandler(ByVal sender As Object, ByVal e As mpReturnTableDetailsTransactionAutoRefresh1CompletedEventArgs)
    
    ''' <summary>
    ''' mpReturnSMSAllot breaks from the ReturnTotalNoOfSms naming used earlier. It still follows
    ''' the same two-parameter shape.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub mpReturnSMSAllotCompletedEventHandler(ByVal sender As Object, ByVal e As mpReturnSMSAllotCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub mpReturnTableDetailsAllOthCompletedEventHandler(ByVal sender As Object, ByVal e As mpReturnTableDetailsAllOthCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub mpReturnTableDetailsFromAllOthCompletedEventHandler(ByVal sender As Object, ByVal e As mpReturnTableDetailsFromAllOthCompletedEventArgs)
    
    ''' <summary>
    ''' The mixed-case spelling "XMl" is used as it stands. Because VB identifiers are
    ''' case-insensitive, references written with other casing still resolve to this delegate.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub mpReturnTableDetailsFromXMlCompletedEventHandler(ByVal sender As Object, ByVal e As mpReturnTableDetailsFromXMlCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub mpReturnTableDetailsFromXMlWithNameCompletedEventHandler(ByVal sender As Object, ByVal e As mpReturnTableDetailsFromXMlWithNameCompletedEventArgs)
    
    ''' <summary>
    ''' The two pms delegates here are grouped with the com.telsavia handlers. Like the rest, each
    ''' carries one args class named after the same stem.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub pmsGetSizeInformationForCloudCompletedEventHandler(ByVal sender As Object, ByVal e As pmsGetSizeInformationForCloudCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub pmsGetLicInformationCompletedEventHandler(ByVal sender As Object, ByVal e As pmsGetLicInformationCompletedEventArgs)
    
    ''' <summary>
    ''' The entity variants from here to the end of the namespace all have the same delegate shape.
    ''' Only the args type changes, so each handler must read results through the class that matches
    ''' its operation.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub mpReturnTableDetailsStockCompletedEventHandler(ByVal sender As Object, ByVal e As mpReturnTableDetailsStockCompletedEventArgs)
    
    ''' <summary>
    ''' Group and GroupOth are separate types, as are the later Stock, Party and Product pairs with
    ''' their Oth forms.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub mpReturnTableDetailsGroupCompletedEventHandler(ByVal sender As Object, ByVal e As mpReturnTableDetailsGroupCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub mpReturnTableDetailsGroupOthCompletedEventHandler(ByVal sender As Object, ByVal e As mpReturnTableDetailsGroupOthCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub mpReturnTableDetailsStockOthCompletedEventHandler(ByVal sender As Object, ByVal e As mpReturnTableDetailsStockOthCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub mpReturnTableDetailsPartyCompletedEventHandler(ByVal sender As Object, ByVal e As mpReturnTableDetailsPartyCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub mpReturnTableDetailsPartyOthCompletedEventHandler(ByVal sender As Object, ByVal e As mpReturnTableDetailsPartyOthCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub mpReturnTableDetailsJournalCompletedEventHandler(ByVal sender As Object, ByVal e As mpReturnTableDetailsJournalCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub mpReturnTableDetailsProductCompletedEventHandler(ByVal sender As Object, ByVal e As mpReturnTableDetailsProductCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub mpReturnTableDetailsProductOthCompletedEventHandler(ByVal sender As Object, ByVal e As mpReturnTableDetailsProductOthCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub mpReturnTableDetailsSalesOperatorCompletedEventHandler(ByVal sender As Object, ByVal e As mpReturnTableDetailsSalesOperatorCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub mpReturnTableDetailsVoucherCompletedEventHandler(ByVal sender As Object, ByVal e As mpReturnTableDetailsVoucherCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub mpReturnTableDetailsMoneyCompletedEventHandler(ByVal sender As Object, ByVal e As mpReturnTableDetailsMoneyCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub mpReturnTableDetailsTransferinCompletedEventHandler(ByVal sender As Object, ByVal e As mpReturnTableDetailsTransferinCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub mpReturnTableDetailsTransferoutCompletedEventHandler(ByVal sender As Object, ByVal e As mpReturnTableDetailsTransferoutCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub mpReturnTableDetailsPurchaseCompletedEventHandler(ByVal sender As Object, ByVal e As mpReturnTableDetailsPurchaseCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub mpReturnTableDetailsOperatorCompletedEventHandler(ByVal sender As Object, ByVal e As mpReturnTableDetailsOperatorCompletedEventArgs)
    
    ''' <summary>
    ''' Credit and Debit close the com.telsavia list. Each has its own args class like every
    ''' delegate above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub mpReturnTableDetailsCreditCompletedEventHandler(ByVal sender As Object, ByVal e As mpReturnTableDetailsCreditCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub mpReturnTableDetailsDebitCompletedEventHandler(ByVal sender As Object, ByVal e As mpReturnTableDetailsDebitCompletedEventArgs)
    
End Namespace

Namespace pmswebservice
    
    ''' <summary>
    ''' This second namespace keeps these handlers apart from com.telsavia. The args type named on
    ''' the e parameter is resolved in pmswebservice first and then through imports, and a delegate
    ''' with the same name could exist in both namespaces without a clash.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub CheckAndSetGuidCompletedEventHandler(ByVal sender As Object, ByVal e As CheckAndSetGuidCompletedEventArgs)
    
    ''' <summary>
    ''' CheckAndSetGuid has three extensions in the delegates that follow: MultiUser, WithGstno and
    ''' Patch. These are four distinct types, and each handler must be declared with its own args
    ''' class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub CheckAndSetGuidMultiUserCompletedEventHandler(ByVal sender As Object, ByVal e As CheckAndSetGuidMultiUserCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub CheckAndSetGuidMultiUserWithGstnoCompletedEventHandler(ByVal sender As Object, ByVal e As CheckAndSetGuidMultiUserWithGstnoCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub CheckAndSetGuidMultiUserWithGstnoPatchCompletedEventHandler(ByVal sender As Object, ByVal e As CheckAndSetGuidMultiUserWithGstnoPatchCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub AcceptGuidDetailCompletedEventHandler(ByVal sender As Object, ByVal e As AcceptGuidDetailCompletedEventArgs)
    
    ''' <summary>
    ''' ReNewGuidNo's casing is used as it stands. Since VB ignores identifier case, a second
    ''' declaration differing only in case would conflict here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub ReNewGuidNoCompletedEventHandler(ByVal sender As Object, ByVal e As ReNewGuidNoCompletedEventArgs)
    
    ''' <summary>
    ''' GateServerError, GateServerMsg and GateServerDate are independent operations. A handler
    ''' attached to one is not called when another completes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub GateServerErrorCompletedEventHandler(ByVal sender As Object, ByVal e As GateServerErrorCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub GateServerMsgCompletedEventHandler(ByVal sender As Object, ByVal e As GateServerMsgCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub VerifySoftwareUpdateCompletedEventHandler(ByVal sender As Object, ByVal e As VerifySoftwareUpdateCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub VerifyLICnoCompletedEventHandler(ByVal sender As Object, ByVal e As VerifyLICnoCompletedEventArgs)
    
    ''' <summary>
    ''' jkUploadFileOnServer and the JK delegates that follow differ in more than letter case, so
    ''' they coexist in one namespace even though VB identifiers are case-insensitive.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub jkUploadFileOnServerCompletedEventHandler(ByVal sender As Object, ByVal e As jkUploadFileOnServerCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub JKUpdateExtraInfoByLicnoCompletedEventHandler(ByVal sender As Object, ByVal e As JKUpdateExtraInfoByLicnoCompletedEventArgs)
    
    ''' <summary>
    ''' JKGetExtraInfoByLicno and JKUpdateExtraInfoByLicno have separate delegate types. Code that
    ''' updates and then reads must handle two completion events, one for each call.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub JKGetExtraInfoByLicnoCompletedEventHandler(ByVal sender As Object, ByVal e As JKGetExtraInfoByLicnoCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub GateServerDateCompletedEventHandler(ByVal sender As Object, ByVal e As GateServerDateCompletedEventArgs)
    
End Namespace
