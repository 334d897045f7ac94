Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.telsavia
    
    Partial Public Class pmsWebService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Event mpUploadOrderToXMLWithBatchAndTaxdiscountCompleted As mpUploadOrderToXMLWithBatchAndTaxdiscountCompletedEventHandler
        
        '''<remarks/>
        Public Event dmSaveGstr1DataCompleted As dmSaveGstr1DataCompletedEventHandler
        
        '''<remarks/>
        Public Event dmUploadGSTFileToWebCompleted As dmUploadGSTFileToWebCompletedEventHandler
        
        '''<remarks/>
        Public Event dmSaveGstr2DataCompleted As dmSaveGstr2DataCompletedEventHandler
        
        '''<remarks/>
        Public Event asGetDetailsOfFirmByUniqueNoTagCompleted As asGetDetailsOfFirmByUniqueNoTagCompletedEventHandler
        
        '''<remarks/>
        Public Event pmsGetSizeInformationForCloudCompleted As pmsGetSizeInformationForCloudCompletedEventHandler
        
        '''<remarks/>
        Public Event mpUploadOrderToXMLWithBatchAndTaxdiscountSchemeCompleted As mpUploadOrderToXMLWithBatchAndTaxdiscountSchemeCompletedEventHandler
        
        '''<remarks/>
        Public Event mpUploadPOrderToXMLWithBatchAndTaxdiscountSchemeCompleted As mpUploadPOrderToXMLWithBatchAndTaxdiscountSchemeCompletedEventHandler
        
        '''<remarks/>
        Public Event mpReturnTableDetailsMasterAutoRefreshCompleted As mpReturnTableDetailsMasterAutoRefreshCompletedEventHandler
        
        '''<remarks/>
        Public Event mpReturnTableDetailsTransactionAutoRefreshCompleted As mpReturnTableDetailsTransactionAutoRefreshCompletedEventHandler
        
        '''<remarks/>
        Public Event mpReturnTableDetailsOthMasterAutoRefreshCompleted As mpReturnTableDetailsOthMasterAutoRefreshCompletedEventHandler
        
        '''<remarks/>
        Public Event mpReturnTableDetailsMasterAutoRefresh1Completed As mpReturnTableDetailsMasterAutoRefresh1CompletedEventHandler
        
        '''<remarks/>
        Public Event mpReturnTableDetailsTransactionAutoRefresh1Completed As mpReturnTableDetailsTransactionAutoRefresh1CompletedEventHandler
        
        '''<remarks/>
        Public Event mpReturnTableDetailsTransactionDetailAutoRefreshCompleted As mpReturnTableDetailsTransactionDetailAutoRefreshCompletedEventHandler
        
        '''<remarks/>
        Public Event pmsGetLicInformationCompleted As pmsGetLicInformationCompletedEventHandler
        
        '''<remarks/>
        Public Event pmsUpdateDownlmCompleted As pmsUpdateDownlmCompletedEventHandler
        
        '''<remarks/>
        Public Event mpPerformNewRequestCompleted As mpPerformNewRequestCompletedEventHandler
        
        '''<remarks/>
        Public Event mpSendMailAdmin1AllCompleted As mpSendMailAdmin1AllCompletedEventHandler
    End Class
    
End Namespace
