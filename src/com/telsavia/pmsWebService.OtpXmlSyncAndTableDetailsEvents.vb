' Declares the completion events of a SOAP client proxy, which inherits SoapHttpClientProtocol to
' call an XML web service over HTTP. Each event is typed by its own delegate, named after the
' event plus EventHandler, so callers attach a separate handler per operation. Because the class
' is partial, these declarations merge with any other declaration of the same class at compile
' time. With Option Strict Off, the file allows late binding and implicit narrowing conversions.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.telsavia
    
    Partial Public Class pmsWebService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' An event declared As a delegate type takes that delegate's signature, so any handler
        ''' attached with AddHandler or WithEvents must match
        ''' mpCheckLicenceAndReturnPRjTypeCompletedEventHandler.
        ''' </summary>
        Public Event mpCheckLicenceAndReturnPRjTypeCompleted As mpCheckLicenceAndReturnPRjTypeCompletedEventHandler
        
        Public Event mpReturnSMSAllotCompleted As mpReturnSMSAllotCompletedEventHandler
        
        Public Event mpReturnEcomWebsiteCompleted As mpReturnEcomWebsiteCompletedEventHandler
        
        Public Event asGetOTPCompleted As asGetOTPCompletedEventHandler
        
        Public Event asSaveOTPLogCompleted As asSaveOTPLogCompletedEventHandler
        
        Public Event dmUploadXMLFileToWebCompleted As dmUploadXMLFileToWebCompletedEventHandler
        
        Public Event dmSaveStockXmlToDBfileCompleted As dmSaveStockXmlToDBfileCompletedEventHandler
        
        Public Event dmChangeFlagForDeletedInvoicesCompleted As dmChangeFlagForDeletedInvoicesCompletedEventHandler
        
        Public Event dmGetBillSetNameCompleted As dmGetBillSetNameCompletedEventHandler
        
        Public Event dmDownloadBillSettingPmswCompleted As dmDownloadBillSettingPmswCompletedEventHandler
        
        Public Event dmAutoDownloadXmlFileToWndCompleted As dmAutoDownloadXmlFileToWndCompletedEventHandler
        
        Public Event dmAutoDownloadXmlFileToWnd_MoneyCompleted As dmAutoDownloadXmlFileToWnd_MoneyCompletedEventHandler
        
        ''' <summary>
        ''' The table-details events, one per name suffix here, each have a distinct handler type,
        ''' so a handler written for one cannot be attached to another.
        ''' </summary>
        Public Event mpReturnTableDetailsCompleted As mpReturnTableDetailsCompletedEventHandler
        
        Public Event mpReturnTableDetailsMoneyCompleted As mpReturnTableDetailsMoneyCompletedEventHandler
        
        Public Event mpReturnTableDetailsPurchaseCompleted As mpReturnTableDetailsPurchaseCompletedEventHandler
        
        Public Event mpReturnTableDetailsTransferinCompleted As mpReturnTableDetailsTransferinCompletedEventHandler
        
        Public Event mpReturnTableDetailsTransferoutCompleted As mpReturnTableDetailsTransferoutCompletedEventHandler
        
        Public Event mpReturnTableDetailsJournalCompleted As mpReturnTableDetailsJournalCompletedEventHandler
        
        Public Event mpReturnTableDetailsVoucherCompleted As mpReturnTableDetailsVoucherCompletedEventHandler
        
        Public Event mpReturnTableDetailsCreditCompleted As mpReturnTableDetailsCreditCompletedEventHandler
    End Class
    
End Namespace
