' Declares, on a partial SOAP-over-HTTP client class, one public event per service operation, so
' callers can attach handlers that receive that operation's outcome. Each event has its own
' delegate type, which fixes the handler signature per operation instead of sharing one. Only code
' inside this class can raise these events, and raising one that has no handler attached does
' nothing.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.telsavia
    
    Partial Public Class pmsWebService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' A handler attached with AddHandler or through a WithEvents field stays referenced by
        ''' this client instance until it is removed, so a long-lived client keeps its subscribers
        ''' alive.
        ''' </summary>
        Public Event asWSCheckServicesCompleted As asWSCheckServicesCompletedEventHandler
        
        Public Event asWSCheckServices_G180914Completed As asWSCheckServices_G180914CompletedEventHandler
        
        Public Event asWSSendClientSMS_030715Completed As asWSSendClientSMS_030715CompletedEventHandler
        
        Public Event asWSSendClientSMSCompleted As asWSSendClientSMSCompletedEventHandler
        
        Public Event asWSSendClientSMSPROMOTIONALCompleted As asWSSendClientSMSPROMOTIONALCompletedEventHandler
        
        Public Event asWSGetOnlineSMSLinkCompleted As asWSGetOnlineSMSLinkCompletedEventHandler
        
        Public Event asReturnMessageForClientCompleted As asReturnMessageForClientCompletedEventHandler
        
        Public Event mpReadValidSMSGatewayLinkCompleted As mpReadValidSMSGatewayLinkCompletedEventHandler
        
        Public Event mpSendSMSAndMailFromClient_OldCompleted As mpSendSMSAndMailFromClient_OldCompletedEventHandler
        
        Public Event mpSendSMSAndMailFromClientCompleted As mpSendSMSAndMailFromClientCompletedEventHandler
        
        Public Event mpReturnOneSMSAllotmentDetailCompleted As mpReturnOneSMSAllotmentDetailCompletedEventHandler
        
        Public Event mpReturnAllSMSAllotmentDetailCompleted As mpReturnAllSMSAllotmentDetailCompletedEventHandler
        
        Public Event mpReturnTotalNoOfSmsRemainCompleted As mpReturnTotalNoOfSmsRemainCompletedEventHandler
        
        Public Event mpReturnTotalNoOfSmsUsedCompleted As mpReturnTotalNoOfSmsUsedCompletedEventHandler
        
        Public Event mpReturnTotalNoOfSmsAllocatedCompleted As mpReturnTotalNoOfSmsAllocatedCompletedEventHandler
        
        Public Event mpReturnTotalNoOfSmsConsumedCompleted As mpReturnTotalNoOfSmsConsumedCompletedEventHandler
        
        Public Event asGetFileUploadInformationForDesktopCompleted As asGetFileUploadInformationForDesktopCompletedEventHandler
        
        Public Event asSendMailFromClientCompleted As asSendMailFromClientCompletedEventHandler
        
        ''' <summary>
        ''' Like every event above, this declaration adds no behaviour by itself: nothing is
        ''' notified until code in the class raises it with arguments that match its delegate type.
        ''' </summary>
        Public Event asUploadFileOnServerCompleted As asUploadFileOnServerCompletedEventHandler
        
    End Class
    
End Namespace
