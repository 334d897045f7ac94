' Declares the completion events of a SOAP web service client proxy, one for each remote
' operation. The operations cover extra-info updates, SMS and mail sending, admin registration
' notices, uploading and deleting files on the server, mail credentials, and status and
' remaining-SMS checks. Each event is typed by its own handler delegate, so subscribers receive
' arguments specific to that operation. Option Strict Off allows late binding and implicit
' narrowing conversions throughout the file.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.telsavia
    
    Partial Public Class pmsWebService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' In Visual Basic, raising an event that has no attached handler does nothing, so a
        ''' completion with no subscriber goes unobserved.
        ''' </summary>
        Public Event mpWriteToTextFileCompleted As mpWriteToTextFileCompletedEventHandler
        
        Public Event mpUpdateExtraInfoMobCompleted As mpUpdateExtraInfoMobCompletedEventHandler
        
        Public Event mpUpdateExtraInfoEmailCompleted As mpUpdateExtraInfoEmailCompletedEventHandler
        
        Public Event mpUpdateExtraInfoLicCompleted As mpUpdateExtraInfoLicCompletedEventHandler
        
        ''' <summary>
        ''' This event is separate from the single-field mobile and email events above, so handlers
        ''' on those do not see this one.
        ''' </summary>
        Public Event mpUpdateExtraInfoMobEmailCompleted As mpUpdateExtraInfoMobEmailCompletedEventHandler
        
        Public Event SendMailCompleted As SendMailCompletedEventHandler
        
        Public Event mpSendSMSCompleted As mpSendSMSCompletedEventHandler
        
        ''' <summary>
        ''' This event is distinct from mpSendSMSCompleted, so each needs its own subscription.
        ''' </summary>
        Public Event mpSendSMSAllCompleted As mpSendSMSAllCompletedEventHandler
        
        Public Event mpOpActiveAndOtpStatusCompleted As mpOpActiveAndOtpStatusCompletedEventHandler
        
        Public Event mpOpActiveStatusCompleted As mpOpActiveStatusCompletedEventHandler
        
        Public Event JK_pmsGetInformationCompleted As JK_pmsGetInformationCompletedEventHandler
        
        Public Event SendSMSAdminCompleted As SendSMSAdminCompletedEventHandler
        
        Public Event SendSMSAdminRegistrationCompleted As SendSMSAdminRegistrationCompletedEventHandler
        
        ''' <summary>
        ''' The registration notice has separate SMS and mail events, so a caller tracking both must
        ''' handle each.
        ''' </summary>
        Public Event SendMailAdminRegistrationCompleted As SendMailAdminRegistrationCompletedEventHandler
        
        Public Event SendMailWithMultiAttachmentjkCompleted As SendMailWithMultiAttachmentjkCompletedEventHandler
        
        Public Event UploadFileOnServerjkCompleted As UploadFileOnServerjkCompletedEventHandler
        
        Public Event DeleteFileOnServerjkCompleted As DeleteFileOnServerjkCompletedEventHandler
        
        Public Event mailCredentialjkCompleted As mailCredentialjkCompletedEventHandler
        
        Public Event HelloWorldCompleted As HelloWorldCompletedEventHandler
        
        Public Event asWSGetRemainingSMSCompleted As asWSGetRemainingSMSCompletedEventHandler
        
        Public Event asWSCheckServices_G290515Completed As asWSCheckServices_G290515CompletedEventHandler
    End Class
    
End Namespace
