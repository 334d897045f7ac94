Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.telsavia
    
    Partial Public Class pmsWebService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Event asSendSMSFromClientInvoicesCompleted As asSendSMSFromClientInvoicesCompletedEventHandler
        
        '''<remarks/>
        Public Event asGetMaxLimitOFSMSForCPanelCompleted As asGetMaxLimitOFSMSForCPanelCompletedEventHandler
        
        '''<remarks/>
        Public Event asSaveSMSHistoryCompleted As asSaveSMSHistoryCompletedEventHandler
        
        '''<remarks/>
        Public Event mpCheckDuplicateLicenceCompleted As mpCheckDuplicateLicenceCompletedEventHandler
        
        '''<remarks/>
        Public Event mpCheckDuplicateUserCompleted As mpCheckDuplicateUserCompletedEventHandler
        
        '''<remarks/>
        Public Event asGetClientsSMSDetailsCompleted As asGetClientsSMSDetailsCompletedEventHandler
        
        '''<remarks/>
        Public Event mpReturnCurrentAllowmentCompleted As mpReturnCurrentAllowmentCompletedEventHandler
        
        '''<remarks/>
        Public Event asSaveSMSDataIfSMSSentCompleted As asSaveSMSDataIfSMSSentCompletedEventHandler
        
        '''<remarks/>
        Public Event asWSSendClientSMS_NEWCompleted As asWSSendClientSMS_NEWCompletedEventHandler
        
        '''<remarks/>
        Public Event asUploadFileOnPMSCLOUDCompleted As asUploadFileOnPMSCLOUDCompletedEventHandler
        
        '''<remarks/>
        Public Event asReturnRegistrationListFromPMSCloudCompleted As asReturnRegistrationListFromPMSCloudCompletedEventHandler
        
        '''<remarks/>
        Public Event asReturnRegistrationWiseFilesCompleted As asReturnRegistrationWiseFilesCompletedEventHandler
        
        '''<remarks/>
        Public Event asReturnRegistrationAllWiseFilesCompleted As asReturnRegistrationAllWiseFilesCompletedEventHandler
        
        '''<remarks/>
        Public Event asUploadPartialFileOnPMSCLOUDCompleted As asUploadPartialFileOnPMSCLOUDCompletedEventHandler
        
        '''<remarks/>
        Public Event asReturnListOfFileToRestoreCompleted As asReturnListOfFileToRestoreCompletedEventHandler
        
        '''<remarks/>
        Public Event asReturnListOfFileToRestore_MultiRegCompleted As asReturnListOfFileToRestore_MultiRegCompletedEventHandler
        
        '''<remarks/>
        Public Event asValidateGUIDFromSeverWithClientEndCompleted As asValidateGUIDFromSeverWithClientEndCompletedEventHandler
        
        '''<remarks/>
        Public Event asReturnValuesCompleted As asReturnValuesCompletedEventHandler
        
        '''<remarks/>
        Public Event mpReturnLinkAndFileNameAccordintToPrjTypeCompleted As mpReturnLinkAndFileNameAccordintToPrjTypeCompletedEventHandler
        
    End Class
    
End Namespace
